' Draws small status bars over 22 grid cells of the game field: rows 2 and 3 of script.FieldState,
' from column 24 of row 2 through column 15 of row 3. Each handler is wired by Handles to one
' picture box and reads one fixed cell. Box number minus one equals row * 30 + column, so
' PictureBoxField85 maps to cell (2, 24) and PictureBoxField91 wraps to (3, 0). When
' script.MiniUnitInfoOn is set and the cell's state is in the listed set, an energy bar and an
' ammo bar are painted along the bottom edge, scaled to script.FieldSideLength. All values are
' read at paint time, so a changed value only shows after the box repaints.
Option Strict On

Imports System.IO.Compression
Imports System.Media
Imports VB = Microsoft.VisualBasic

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints cell (2, 24), since box 85 is flat index 84 = 2 * 30 + 24. Each handler below repeats
    ''' this body exactly and changes only the indices. A change to bar layout or colours must be
    ''' copied into every one of them, or the cells will draw differently.
    ''' </summary>
    Private Sub PictureBoxField85_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField85.Paint

        ' When the flag is off, nothing is drawn and the box shows only its own image. The bars
        ' are painted inside the Paint event, so they sit on top of whatever image the box already
        ' holds.
        If script.MiniUnitInfoOn Then
            ' The state value of this one cell decides whether bars appear.
            Select Case script.FieldState(2, 24)
                ' Only these twelve state values get bars. Any other value, such as 0, 3, 6, 9 or
                ' 12 through 15, falls through the Select with no Case Else and draws nothing.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' The background strip spans the full inner width with a 1-pixel margin on
                    ' each side. With FieldSideLength 40 it is 38 wide and 3 high at y = 32.
                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The fill width is Energy out of 200, applied to the same inner width. Option
                    ' Strict On requires the explicit CInt, which rounds half to even. For
                    ' example, Energy 150 with side 40 gives 0.75 * 38 = 28.5, which rounds to 28.
                    ' The width is not clamped, so it tracks Energy linearly, and Energy 0 gives
                    ' width 0, which fills nothing.
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(2, 24) / 200 * (script.FieldSideLength - 2))), 3)
                    ' Ammo is scaled out of 8 and sits one pixel below the energy strip, at y =
                    ' side - 4. With side 40 that is y = 36, leaving row 35 blank between the two
                    ' bars. Ammo 3 gives 0.375 * 38 = 14.25, which rounds to 14.
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(2, 24) / 8 * (script.FieldSideLength - 2))), 3)

                    ' Maroon must be drawn before lime so that the lime overwrites it. What stays
                    ' maroon on the right shows the missing share of the 200.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    ' The ammo bar has no backdrop, so an empty magazine leaves that row showing
                    ' the underlying image.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (2, 25), flat index 85. With side 40 and Energy 50, the fill is 0.25 * 38 = 9.5, which
    ''' rounds half to even to 10.
    ''' </summary>
    Private Sub PictureBoxField86_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField86.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(2, 25) / 200 * (script.FieldSideLength - 2))), 3)
                    ' Ammo 5 with side 40 gives 0.625 * 38 = 23.75, which rounds to 24 pixels.
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(2, 25) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (2, 26), flat index 86. With side 32 the inner width is 30, the energy strip sits at y
    ''' = 24 and the ammo strip at y = 28. Energy 100 then fills exactly 15 pixels.
    ''' </summary>
    Private Sub PictureBoxField87_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField87.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(2, 26) / 200 * (script.FieldSideLength - 2))), 3)
                    ' Ammo 2 with side 32 gives 0.25 * 30 = 7.5, which rounds to the even value 8.
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(2, 26) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (2, 27), flat index 87. Energy 200 fills the whole 3-pixel strip, so the maroon
    ''' underneath is fully hidden.
    ''' </summary>
    Private Sub PictureBoxField88_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField88.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(2, 27) / 200 * (script.FieldSideLength - 2))), 3)
                    ' Ammo 6 with side 32 gives 0.75 * 30 = 22.5, which rounds to 22, not 23,
                    ' because CInt breaks ties toward even.
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(2, 27) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (2, 28), flat index 88. With side 48 the strips sit at y = 40 and y = 44 and are 46
    ''' wide. Energy 125 gives 0.625 * 46 = 28.75, which rounds to 29.
    ''' </summary>
    Private Sub PictureBoxField89_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField89.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(2, 28) / 200 * (script.FieldSideLength - 2))), 3)
                    ' Ammo 1 with side 48 gives 0.125 * 46 = 5.75, which rounds to 6 pixels.
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(2, 28) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (2, 29), flat index 89, is the last column of row 2. The next box, 91, continues at row
    ''' 3, column 0.
    ''' </summary>
    Private Sub PictureBoxField90_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField90.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(2, 29) / 200 * (script.FieldSideLength - 2))), 3)
                    ' Ammo 8 fills the full inner width, for example 38 pixels at side 40.
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(2, 29) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 0), flat index 90 = 3 * 30 + 0. This is the first handler reading row 3 of the
    ''' state, Energy and Ammo arrays.
    ''' </summary>
    Private Sub PictureBoxField91_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField91.Paint

        If script.MiniUnitInfoOn Then
            ' Only the row and column passed here and below tie this box to its cell. A wrong pair
            ' would paint another cell's values onto this box.
            Select Case script.FieldState(3, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 0) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 0) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 1), flat index 91. With side 32, Energy 175 gives 0.875 * 30 = 26.25, which rounds
    ''' to 26.
    ''' </summary>
    Private Sub PictureBoxField92_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField92.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 1) / 200 * (script.FieldSideLength - 2))), 3)
                    ' Ammo 7 with side 40 gives 0.875 * 38 = 33.25, which rounds to 33.
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 1) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 2), flat index 92. The bars use FieldSideLength rather than the box size, so the
    ''' two must agree for the bars to land on the box's bottom edge.
    ''' </summary>
    Private Sub PictureBoxField93_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField93.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 2) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 2) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 3), flat index 93. With side 40 and Energy 75, the fill is 0.375 * 38 = 14.25,
    ''' which rounds to 14.
    ''' </summary>
    Private Sub PictureBoxField94_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField94.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 3) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 3) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 4), flat index 94. Energy 0 draws only the maroon strip, because a zero-width lime
    ''' rectangle fills nothing.
    ''' </summary>
    Private Sub PictureBoxField95_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField95.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 4) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 4) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 5), flat index 95. The two strips are each 3 pixels high. From the bottom, the
    ''' layout is a 1-pixel gap, then ammo, then a 1-pixel gap, then energy.
    ''' </summary>
    Private Sub PictureBoxField96_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField96.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 5) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 5) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 6), flat index 96. With side 32, Energy 25 gives 0.125 * 30 = 3.75, which rounds to
    ''' 4 pixels.
    ''' </summary>
    Private Sub PictureBoxField97_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField97.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 6) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 6) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 7), flat index 97. Energy and Ammo use the same row and column as FieldState, so
    ''' all three arrays must be indexed by the same grid.
    ''' </summary>
    Private Sub PictureBoxField98_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField98.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 7) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 7) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 8), flat index 98. With side 48, Ammo 4 gives 0.5 * 46 = 23 pixels exactly.
    ''' </summary>
    Private Sub PictureBoxField99_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField99.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 8) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 8) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 9), flat index 99. A state change alone does not trigger this handler; the box has
    ''' to be repainted before bars appear or vanish.
    ''' </summary>
    Private Sub PictureBoxField100_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField100.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 9) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 9) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 10), flat index 100. With side 40 and Energy 100, the fill is 0.5 * 38 = 19 pixels.
    ''' </summary>
    Private Sub PictureBoxField101_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField101.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 10) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 10) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 11), flat index 101. Toggling MiniUnitInfoOn hides the bars on this box only at its
    ''' next repaint.
    ''' </summary>
    Private Sub PictureBoxField102_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField102.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 11) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 11) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 12), flat index 102. With side 48, Energy 50 gives 0.25 * 46 = 11.5, which rounds
    ''' to the even value 12.
    ''' </summary>
    Private Sub PictureBoxField103_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField103.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 12) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 12) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 13), flat index 103. Ammo 3 with side 32 gives 0.375 * 30 = 11.25, which rounds to
    ''' 11.
    ''' </summary>
    Private Sub PictureBoxField104_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField104.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 13) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 13) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 14), flat index 104. The same state set gates the bars here as for every other box
    ''' in this group.
    ''' </summary>
    Private Sub PictureBoxField105_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField105.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 14) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 14) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Cell (3, 15), flat index 105 = 3 * 30 + 15, the last cell painted by this group of handlers.
    ''' </summary>
    Private Sub PictureBoxField106_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField106.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(3, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim rectangleEndurance = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 48, Energy 150 gives 0.75 * 46 = 34.5, which rounds half to even
                    ' to 34.
                    Dim rectangleEnduranceFilled = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(3, 15) / 200 * (script.FieldSideLength - 2))), 3)
                    Dim rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(3, 15) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEndurance)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnduranceFilled)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

            End Select
        End If

    End Sub
End Class
