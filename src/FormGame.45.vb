' Draws small energy and ammunition bars along the bottom of grid-cell picture boxes while the
' mini unit info display is on, for cells from row 14 column 16 through row 15 column 7. Each
' Paint handler reads one cell of the shared script state. The FieldState code decides whether
' anything is drawn, and the same cell's Energy and Ammo values set the bar lengths, scaled
' against 200 and 8 across FieldSideLength minus 2 pixels. In every handler shown, the number in
' the control name minus one equals row times 30 plus column. The handlers keep no state of their
' own and only redraw from script when WinForms repaints a box.
Option Strict On
Option Explicit On
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Partial Public Class FormGame
    Inherits Form

    ''' <summary>
    ''' Paints the bars for cell (14, 16). Here 14*30+16 is 436, one below the control number 437,
    ''' and every handler in this file follows that pattern.
    ''' </summary>
    Private Sub PictureBoxField437_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField437.Paint

        ' When MiniUnitInfoOn is False the handler adds nothing, so the box shows only what the
        ' PictureBox itself painted before raising Paint.
        If script.MiniUnitInfoOn Then
            ' Only the twelve listed codes get bars. Any other code, including 0, 3, 6, 9, 12
            ' through 15 and anything above 19, leaves the Select with nothing drawn.
            Select Case script.FieldState(14, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    ' With FieldSideLength 32 the strip starts at x 1, y 24 and is 30 wide and 3
                    ' high, leaving a one-pixel margin at the left and right of the box.
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' Energy / 200 gives a fractional result, and CInt is required because Option
                    ' Strict forbids narrowing it to Integer implicitly. For Energy 100 and side
                    ' 32 the width is 100/200*30 = 15 pixels.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo uses a full scale of 8 and starts 4 pixels above the bottom edge, below
                    ' the energy bar. With side 32, Ammo 3 gives 3/8*30 = 11.25, which CInt rounds
                    ' to 11.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 16) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    ' Lime is filled after the maroon strip so it covers it. Swapping the two
                    ' calls would hide the energy bar under the background, and the maroon left to
                    ' the right of the bar shows the missing share.
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    ' Brushes.Maroon, Lime and Yellow are shared system brushes, so they are
                    ' neither created nor disposed here.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (14, 17), one column to the right of the previous handler's cell.
    ''' </summary>
    Private Sub PictureBoxField438_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField438.Paint

        If script.MiniUnitInfoOn Then
            ' The code read here comes from the same cell whose Energy and Ammo set the widths
            ' below, so all three lookups must use identical indices.
            Select Case script.FieldState(14, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' CInt rounds halves to the nearest even integer. With side 32, Energy 5 gives
                    ' 5/200*30 = 0.75, which rounds to 1, while Energy 10 gives 1.5, which rounds
                    ' to 2.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 8 fills the full 30 pixels at side 32, the same width as the maroon
                    ' strip. Ammo 0 gives width 0, and no yellow appears.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 17) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 18).
    ''' </summary>
    Private Sub PictureBoxField439_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField439.Paint

        ' MiniUnitInfoOn is read on each repaint, so toggling it changes this box only once the
        ' box is painted again.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' The energy bar shares its y position and height with the maroon strip, so it
                    ' lies exactly on top of it. With side 40, Energy 150 gives 150/200*38 = 28.5,
                    ' which CInt rounds to 28.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 40 the ammo bar covers y 36 to 38, leaving one pixel below it.
                    ' Ammo 5 gives 5/8*38 = 23.75, rounded to 24.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 18) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 19).
    ''' </summary>
    Private Sub PictureBoxField440_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField440.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' At side 24 the full bar width is 22 pixels. Energy 50 gives 50/200*22 = 5.5,
                    ' which CInt rounds to the even value 6.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 1 at side 24 gives 1/8*22 = 2.75, rounded to 3.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 19) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 20). Here 14*30+20 is 440, matching the control number 441 minus one.
    ''' </summary>
    Private Sub PictureBoxField441_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField441.Paint

        If script.MiniUnitInfoOn Then
            ' Codes 16 through 19 form a consecutive run in the list, while the lower codes come
            ' in pairs with one value skipped between them.
            Select Case script.FieldState(14, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' The width grows linearly, and each 20 points of energy adds one tenth of
                    ' FieldSideLength minus 2.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Each unit of ammunition adds one eighth of the bar width, which is 3.75
                    ' pixels per unit at side 32.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 21).
    ''' </summary>
    Private Sub PictureBoxField442_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField442.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' Energy 200 gives FieldSideLength minus 2 pixels, the same width as the
                    ' maroon strip, so the lime bar then hides the strip completely.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammo rectangle uses the same x offset of 1 as the strip and the energy
                    ' bar, so the left ends of both bars line up.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 22).
    ''' </summary>
    Private Sub PictureBoxField443_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField443.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    ' The strip's size does not depend on the cell's values, so it is identical
                    ' for every cell at a given FieldSideLength.
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' At side 48 the full width is 46. Energy 120 gives 120/200*46 = 27.6, rounded
                    ' to 28.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 6 at side 48 gives 6/8*46 = 34.5, which CInt rounds to the even 34.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 23).
    ''' </summary>
    Private Sub PictureBoxField444_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField444.Paint

        If script.MiniUnitInfoOn Then
            ' All twelve listed values share one block, so any of them draws the same bars. The
            ' code only decides whether to draw, not how.
            Select Case script.FieldState(14, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' Energy 0 gives width 0, leaving only the maroon strip visible in those rows.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    ' The yellow bar lies in its own rows below the strip, so drawing it before or
                    ' after the lime bar gives the same picture.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 24).
    ''' </summary>
    Private Sub PictureBoxField445_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField445.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' Side 36 gives a full width of 34. Energy 75 gives 75/200*34 = 12.75, rounded
                    ' to 13.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 2 at side 36 gives 2/8*34 = 8.5, which CInt rounds to the even 8.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 25).
    ''' </summary>
    Private Sub PictureBoxField446_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField446.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    ' Starting at FieldSideLength minus 8 keeps both bars in the lowest 8 rows,
                    ' which is the bottom quarter of a box at side 32.
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 26).
    ''' </summary>
    Private Sub PictureBoxField447_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField447.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' Energy 190 at side 32 gives 190/200*30 = 28.5, which rounds to the even 28.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 7 at side 32 gives 7/8*30 = 26.25, rounded to 26.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 27).
    ''' </summary>
    Private Sub PictureBoxField448_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField448.Paint

        If script.MiniUnitInfoOn Then
            ' The indices follow the control number rule: 14*30+27 is 447, one below 448.
            Select Case script.FieldState(14, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 28).
    ''' </summary>
    Private Sub PictureBoxField449_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField449.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' At side 64 the full width is 62. Energy 30 gives 30/200*62 = 9.3, rounded to
                    ' 9.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (14, 29), the highest column index used in this file. Here 14*30+29 = 449.
    ''' </summary>
    Private Sub PictureBoxField450_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField450.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' Energy 199 at side 32 gives 29.85, which rounds to the full 30, so values
                    ' just under 200 already look full.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(14, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(14, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (15, 0). The column wraps to 0 on row 15 here, since 15*30+0 = 450 is one
    ''' below 451.
    ''' </summary>
    Private Sub PictureBoxField451_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField451.Paint

        If script.MiniUnitInfoOn Then
            ' The row index changes from 14 to 15 in this handler, and the Energy and Ammo lookups
            ' below change with it.
            Select Case script.FieldState(15, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(15, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(15, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (15, 1). The sender argument is not used: each handler reads its cell through
    ''' fixed indices, so moving a control in the grid means changing those indices by hand.
    ''' </summary>
    Private Sub PictureBoxField452_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField452.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(15, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' Energy 40 at side 32 gives 40/200*30 = 6 pixels exactly, so no rounding
                    ' happens.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(15, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(15, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (15, 2).
    ''' </summary>
    Private Sub PictureBoxField453_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField453.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(15, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(15, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 4 at side 32 gives 15 pixels, exactly half the strip width.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(15, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (15, 3). Here 15*30+3 = 453.
    ''' </summary>
    Private Sub PictureBoxField454_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField454.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(15, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' Energy 160 at side 32 gives 160/200*30 = 24, so four fifths of the strip
                    ' shows lime.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(15, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(15, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (15, 4).
    ''' </summary>
    Private Sub PictureBoxField455_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField455.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(15, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(15, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 1 at side 32 gives 3.75, rounded to 4, so even a single unit shows a
                    ' visible yellow bar.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(15, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (15, 5). The Graphics in e belongs to this one box, so all coordinates below
    ''' are relative to its top-left corner.
    ''' </summary>
    Private Sub PictureBoxField456_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField456.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(15, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' Energy 25 at side 32 gives 25/200*30 = 3.75, rounded to 4.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(15, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(15, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (15, 6).
    ''' </summary>
    Private Sub PictureBoxField457_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField457.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(15, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(15, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 3 at side 40 gives 3/8*38 = 14.25, rounded to 14.
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(15, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Bars for cell (15, 7), the last handler here. Here 15*30+7 = 457, one below 458.
    ''' </summary>
    Private Sub PictureBoxField458_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField458.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(15, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Define the 'Energy bar' and the 'Ammunition bar' in a Rectangle type variable
                    Dim rectAmmo As Rectangle
                    Dim rectEnergy As Rectangle
                    Dim rectBackgroundEnergyACmunitionBars As New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                    ' Energy 60 at side 32 gives 60/200*30 = 9 pixels.
                    rectEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(15, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(15, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill the Rectangles with color
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBackgroundEnergyACmunitionBars)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    ' The ammo bar is drawn last, and then the handler returns without further
                    ' drawing for this repaint.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)

            End Select
        End If

    End Sub

End Class
