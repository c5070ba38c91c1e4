' Paints a two-bar overlay of energy and ammunition onto the picture boxes for row 15, columns 8
' through 29, with one Paint handler per box wired by its Handles clause, 22 in all. Every handler
' reads the same shared state: the MiniUnitInfoOn option, the FieldState code, the Energy and Ammo
' values for its own square, and FieldSideLength. None of them writes any of it, so the overlay
' only changes when a box is repainted. Option Strict On forbids implicit narrowing, which is why
' each Double bar width goes through CInt before it reaches the Integer Rectangle constructor.
Option Strict On

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Field"

    ''' <summary>
    ''' Draws the energy and ammunition overlay for square (15, 8) on top of what the box has
    ''' already painted. Each handler below repeats this for the next square in row 15. The box
    ''' number minus 451 gives the second index, so PictureBoxField480 reads (15, 29).
    ''' </summary>
    Private Sub PictureBoxField459_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField459.Paint

        ' The option and the square's state are read only when the box paints, so a change shows
        ' after this box is repainted.
        If MiniUnitInfoOn Then
            ' FieldState is read only after MiniUnitInfoOn is True, so with the option off no
            ' square state is looked at and the box keeps just its own picture.
            Select Case FieldState(15, 8)
                ' Only these FieldState codes count as a square holding a unit. The empty Case
                ' lets them fall through to the drawing, and every other code leaves the box
                ' without an overlay. The same list is repeated in every handler below, so a new
                ' unit code has to be added to each one.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                ' Codes 0, 3, 6, 9, 12 through 15, anything above 19 and any negative code end
                ' here, before any rectangle is built.
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If

        ' Bars start at x = 1 and span FieldSideLength - 2, leaving one pixel at each side. The
        ' energy bar covers rows FieldSideLength - 8 to - 6 and the ammunition bar rows - 4 to -
        ' 2, with one blank row between them. With a side of 40 that is rows 32 to 34 and 36 to
        ' 38.
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' The / operator divides in floating point, so the fraction is kept until CInt rounds to
        ' the nearest pixel, with halves going to even. Energy 200 fills the bar. With a side of
        ' 40, energy 100 gives 19 pixels and energy 150 gives 28.5, drawn as 28. At zero energy
        ' only the maroon strip shows.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 8) / 200 * (FieldSideLength - 2)), 3)
        ' Ammunition 8 fills the same width. With a side of 40, ammunition 3 gives 3 / 8 * 38 =
        ' 14.25, drawn as 14 pixels. This bar has no background strip.
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 8) / 8 * (FieldSideLength - 2)), 3)
        ' The maroon strip is filled first at full width so the green drawn over it leaves the
        ' missing energy showing as red. Swapping these two calls would cover the energy bar.
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        ' The Brushes members are shared stock brushes, so they are used here without being
        ' created or disposed.
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        ' The yellow bar is drawn last but overlaps nothing, since it starts four rows below the
        ' energy bar's top and the energy rectangles are three rows tall.
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub
    ''' <summary>
    ''' Same overlay for square (15, 9).
    ''' </summary>
    Private Sub PictureBoxField460_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField460.Paint

        ' The single-line Else : Exit Sub : End If below returns early when the option is off, so
        ' reaching the rectangles requires both the option and a listed code.
        If MiniUnitInfoOn Then
            Select Case FieldState(15, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If

        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' The expression runs left to right as (Energy / 200) * (FieldSideLength - 2). With a side
        ' of 32 the full width is 30, and energy 50 gives 7.5, which rounds to the even 8.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 9) / 200 * (FieldSideLength - 2)), 3)
        ' With a side of 32 the ammunition bar spans rows 28 to 30, and ammunition 8 gives the
        ' full 30 pixels.
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 9) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub
    ''' <summary>
    ''' Same overlay for square (15, 10).
    ''' </summary>
    Private Sub PictureBoxField461_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField461.Paint

        If MiniUnitInfoOn Then
            Select Case FieldState(15, 10)
                ' The listed codes must stay identical to the other handlers' lists, or squares in
                ' this one column would show the overlay under different rules.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If

        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 1 with a side of 40 gives 0.19, rounded to 0, so a nearly empty unit shows no
        ' green at all, only maroon.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 10) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 10) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub
    ''' <summary>
    ''' Same overlay for square (15, 11).
    ''' </summary>
    Private Sub PictureBoxField462_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField462.Paint

        If MiniUnitInfoOn Then
            Select Case FieldState(15, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If

        ' The rectangles are in the box's own client coordinates, so the same numbers fit every
        ' box as long as each box is FieldSideLength pixels tall and wide.
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 11) / 200 * (FieldSideLength - 2)), 3)
        ' Ammunition 0 gives a zero width, so no yellow pixel is drawn and the lower band shows
        ' the box's picture.
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 11) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub
    ''' <summary>
    ''' Same overlay for square (15, 12).
    ''' </summary>
    Private Sub PictureBoxField463_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField463.Paint

        If MiniUnitInfoOn Then
            Select Case FieldState(15, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If

        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 200 with a side of 40 gives exactly 38, the same width as the maroon strip, so a
        ' full bar hides all of it. Energy above 200 gives a green width larger than the strip.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 12) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 12) / 8 * (FieldSideLength - 2)), 3)
        ' Filled at full width every time, whatever the energy, so the strip marks the bar's whole
        ' length.
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub
    ''' <summary>
    ''' Same overlay for square (15, 13).
    ''' </summary>
    Private Sub PictureBoxField464_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField464.Paint

        If MiniUnitInfoOn Then
            Select Case FieldState(15, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If

        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' With a side of 48 the bars are 46 pixels wide on rows 40 to 42 and 44 to 46, and energy
        ' 120 gives 0.6 * 46 = 27.6, drawn as 28.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 13) / 200 * (FieldSideLength - 2)), 3)
        ' Ammunition 4 with a side of 48 is exactly half, 23 pixels.
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 13) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub
    ''' <summary>
    ''' Same overlay for square (15, 14).
    ''' </summary>
    Private Sub PictureBoxField465_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField465.Paint

        If MiniUnitInfoOn Then
            ' The row index 15 is fixed and only the second index differs between handlers. That
            ' index must match in FieldState, Energy and Ammo alike, or the overlay would mix two
            ' squares.
            Select Case FieldState(15, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If

        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 14) / 200 * (FieldSideLength - 2)), 3)
        ' Ammunition 6 with a side of 40 gives 28.5, which rounds to the even 28 rather than 29.
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 14) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 15).
    ''' </summary>
    Private Sub PictureBoxField466_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField466.Paint

        ' Both conditions are re-read on every paint, so toggling MiniUnitInfoOn takes effect here
        ' only when this box is invalidated and repainted.
        If MiniUnitInfoOn Then
            Select Case FieldState(15, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 25 with a side of 40 gives 0.125 * 38 = 4.75, drawn as 5 pixels.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 15) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 15) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 16).
    ''' </summary>
    Private Sub PictureBoxField467_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField467.Paint

        If MiniUnitInfoOn Then
            ' A code such as 3 or 12 leaves this box without bars even if Energy and Ammo for (15,
            ' 16) hold nonzero values.
            Select Case FieldState(15, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 16) / 200 * (FieldSideLength - 2)), 3)
        ' Ammunition 1 with a side of 40 gives 4.75, drawn as 5, so even one round shows a visible
        ' sliver.
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 16) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 17).
    ''' </summary>
    Private Sub PictureBoxField468_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField468.Paint

        If MiniUnitInfoOn Then
            Select Case FieldState(15, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        ' With a side of 10 the bars sit on rows 2 to 4 and 6 to 8 and are 8 pixels wide. The
        ' energy bar starts inside the box only when the side is at least 8.
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 10 with a side of 40 gives 0.05 * 38 = 1.9, drawn as 2 pixels.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 17) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 17) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 18).
    ''' </summary>
    Private Sub PictureBoxField469_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField469.Paint

        If MiniUnitInfoOn Then
            ' Any change to this list has to be made here and in each of the other 21 handlers.
            Select Case FieldState(15, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 100 with a side of 32 gives 15 pixels, half of the 30-pixel strip.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 18) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 18) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        ' Ammunition 2 with a side of 32 gives 7.5, which rounds to the even 8.
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 19).
    ''' </summary>
    Private Sub PictureBoxField470_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField470.Paint

        ' MiniUnitInfoOn is checked first, so the option alone decides whether any handler in this
        ' row draws.
        If MiniUnitInfoOn Then
            Select Case FieldState(15, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Because the width is rounded, two different energy values can draw the same bar. With a
        ' side of 40, energy 149 gives 28.31 and energy 150 gives 28.5, and both are drawn as 28.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 19) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 19) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 20).
    ''' </summary>
    Private Sub PictureBoxField471_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField471.Paint

        If MiniUnitInfoOn Then
            ' Square (15, 20) is drawn by box 471, since 471 minus 451 is 20.
            Select Case FieldState(15, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 20) / 200 * (FieldSideLength - 2)), 3)
        ' Ammunition 7 with a side of 40 gives 33.25, drawn as 33 of the 38 pixels.
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 20) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 21).
    ''' </summary>
    Private Sub PictureBoxField472_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField472.Paint

        If MiniUnitInfoOn Then
            ' Code 11 is listed but 12 through 15 are not, so the listed codes form two runs, with
            ' 16 through 19 starting the second.
            Select Case FieldState(15, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 75 with a side of 40 gives 0.375 * 38 = 14.25, drawn as 14.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 21) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 21) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 22).
    ''' </summary>
    Private Sub PictureBoxField473_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField473.Paint

        If MiniUnitInfoOn Then
            Select Case FieldState(15, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        ' The maroon rectangle's width does not depend on any unit value, so it is the same for
        ' every unit shown.
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 22) / 200 * (FieldSideLength - 2)), 3)
        ' With a side of 24 the ammunition bar spans rows 20 to 22, and ammunition 3 gives 3 / 8 *
        ' 22 = 8.25, drawn as 8.
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 22) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 23).
    ''' </summary>
    Private Sub PictureBoxField474_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField474.Paint

        If MiniUnitInfoOn Then
            Select Case FieldState(15, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 180 with a side of 40 gives 0.9 * 38 = 34.2, drawn as 34, leaving 4 maroon
        ' pixels.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 23) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 23) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 24).
    ''' </summary>
    Private Sub PictureBoxField475_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField475.Paint

        If MiniUnitInfoOn Then
            Select Case FieldState(15, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 190 with a side of 40 gives 36.1, drawn as 36, so the last two maroon pixels stay
        ' visible.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 24) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 24) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 25).
    ''' </summary>
    Private Sub PictureBoxField476_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField476.Paint

        If MiniUnitInfoOn Then
            Select Case FieldState(15, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 25) / 200 * (FieldSideLength - 2)), 3)
        ' Ammunition 5 with a side of 40 gives 23.75, drawn as 24.
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 25) / 8 * (FieldSideLength - 2)), 3)
        ' The three fills run in the same order as in every handler: maroon, then lime over it,
        ' then yellow below.
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 26).
    ''' </summary>
    Private Sub PictureBoxField477_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField477.Paint

        If MiniUnitInfoOn Then
            Select Case FieldState(15, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 60 with a side of 32 gives 0.3 * 30 = 9 pixels exactly, so no rounding applies.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 26) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 26) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 27).
    ''' </summary>
    Private Sub PictureBoxField478_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField478.Paint

        If MiniUnitInfoOn Then
            Select Case FieldState(15, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 130 with a side of 48 gives 0.65 * 46 = 29.9, drawn as 30.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 27) / 200 * (FieldSideLength - 2)), 3)
        ' With a side of 48, ammunition 8 fills all 46 pixels.
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 27) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 28).
    ''' </summary>
    Private Sub PictureBoxField479_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField479.Paint

        If MiniUnitInfoOn Then
            ' Square (15, 28), since 479 minus 451 is 28.
            Select Case FieldState(15, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 50 with a side of 40 gives 0.25 * 38 = 9.5, which rounds to the even 10.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 28) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 28) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

    ''' <summary>
    ''' Same overlay for square (15, 29), the last square this row draws.
    ''' </summary>
    Private Sub PictureBoxField480_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField480.Paint

        If MiniUnitInfoOn Then
            ' Reads (15, 29), the highest second index in this row's handlers, since 480 minus 451
            ' is 29.
            Select Case FieldState(15, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else : Exit Sub
            End Select
        Else : Exit Sub : End If
        Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
        ' Energy 170 with a side of 40 gives 0.85 * 38 = 32.3, drawn as 32.
        Dim EnergyBox As New Rectangle(1, FieldSideLength - 8, CInt(Energy(15, 29) / 200 * (FieldSideLength - 2)), 3)
        Dim AmmoBox As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(15, 29) / 8 * (FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
        e.Graphics.FillRectangle(Brushes.Lime, EnergyBox)
        ' Nothing is drawn after the yellow bar, so the overlay ends here, as in every other
        ' handler.
        e.Graphics.FillRectangle(Brushes.Yellow, AmmoBox)

    End Sub

#End Region

End Class
