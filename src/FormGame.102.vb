' Draws two small status bars, energy above ammunition, along the bottom of each grid square's
' picture box when the mini unit info option is on and a unit occupies the square. Each Paint
' handler is bound to one picture box and reads one fixed cell of the shared script state: the
' on/off flag, the cell's state code, its energy and ammo values, and the square side length. The
' handlers never call one another and keep no state of their own, and each paint recomputes its
' rectangles from current values, so the order in which squares are painted does not matter.
' Option Strict On forbids implicit narrowing, which is why each scaled share passes through CInt
' before reaching the Rectangle constructor.
Option Strict On

Imports System.Math
Imports System.Media
Imports System.Drawing.Drawing2D

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    '描画
    Private Sub PictureBoxField1691_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1691.Paint
        ' Paints the mini unit bars for square (56, 10). Each control number is the first index
        ' times 30, plus the second index, plus 1, so 56 * 30 + 10 + 1 = 1691. Every handler below
        ' follows the same rule, and a handler reading the wrong square shows another unit's bars.
        ' With the option off, nothing is painted over the square's image.
        If script.MiniUnitInfoOn = True Then
            ' Only these state codes get bars; any other code leaves the square as it is. The same
            ' list is repeated in every handler and must be changed in all of them together.
            Select Case script.FieldState(56, 10)
                ' FieldState is read once and matched against this list. There is no Case Else, so
                ' codes such as 0, 3, 6, 9 and 12 to 15, and any value above 19, skip every fill
                ' without error.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Full-width base for the energy row. An x of 1 and a width of FieldSideLength
                    ' - 2 leave a 1 pixel margin on both sides. With a side of 32, the row spans x
                    ' 1 to 30 and y 24 to 26.
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The / operator divides without dropping the fraction, so the share survives
                    ' until scaling. CInt then rounds to the nearest whole pixel, with halves
                    ' going to even. With a side of 32, energy 100 gives 100 / 200 * 30 = 15
                    ' pixels, and energy 200 fills the whole base. The green width matches the
                    ' base only while energy stays between 0 and 200.
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammunition row sits 4 pixels below the energy row. This leaves a 1 pixel
                    ' gap between them and the bottom pixel row of the square empty. It has no
                    ' base behind it, so only the filled part shows. With a side of 32, ammo 3
                    ' gives 3 / 8 * 30 = 11.25, drawn as 11 pixels, and ammo 8 fills the row.
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 10) / 8 * (script.FieldSideLength - 2)), 3)

                    ' The base is drawn before the green bar so that green covers it and only the
                    ' lost share of energy stays red. Drawing them the other way round would hide
                    ' the energy level under a full red row.
                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    ' Above 200 the green bar outgrows its base. With a side of 32, energy 220
                    ' gives 220 / 200 * 30 = 33 pixels, reaching x 33, so its end lies past a 32
                    ' pixel control and is clipped away.
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    ' The yellow row shares no pixels with the energy row, so its place among the
                    ' fills does not matter.
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 11), control 56 * 30 + 11 + 1 = 1692.
    ''' </summary>
    Private Sub PictureBoxField1692_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1692.Paint
        ' The flag is tested before the grid is read, so with the option off this handler reads
        ' none of FieldState, Energy or Ammo for its square.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 20 the base is 18 pixels wide, so energy 50 gives 50 / 200 *
                    ' 18 = 4.5, which CInt rounds to the even 4.
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 11) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 12), control 1693.
    ''' </summary>
    Private Sub PictureBoxField1693_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1693.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With a side of 20 this base starts at y 12 and covers rows 12 to 14,
                    ' spanning x 1 to 18.
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 12) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a side of 20, ammo 5 gives 5 / 8 * 18 = 11.25, drawn as 11 pixels on
                    ' rows 16 to 18.
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 12) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 13), control 1694.
    ''' </summary>
    Private Sub PictureBoxField1694_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1694.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives a width of 0, so no green is drawn and the whole energy row
                    ' stays maroon.
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 13) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 13) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    ' Ammo 0 likewise gives a width of 0; since this row has no base, the square's
                    ' own image shows through there.
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 14), control 1695.
    ''' </summary>
    Private Sub PictureBoxField1695_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1695.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' FieldSideLength is read anew on every paint, so a changed side length
                    ' resizes the bars at the next repaint with no other change here.
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 14) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 14) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 15), control 1696.
    ''' </summary>
    Private Sub PictureBoxField1696_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1696.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Rounding halves to even can make the bar step unevenly. With a side of 32,
                    ' energy 10 gives 1.5 and draws 2 pixels, while energy 30 gives 4.5 and draws
                    ' 4.
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 15) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 15) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 16), control 1697.
    ''' </summary>
    Private Sub PictureBoxField1697_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1697.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 16) / 8 * (script.FieldSideLength - 2)), 3)

                    ' The Brushes members are shared stock brushes, so the handler creates and
                    ' disposes no brush of its own.
                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 17), control 1698.
    ''' </summary>
    Private Sub PictureBoxField1698_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1698.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 17) / 8 * (script.FieldSideLength - 2)), 3)

                    ' The Graphics object belongs to this Paint event of this picture box, so
                    ' coordinates are relative to the box's client area and the handler does not
                    ' dispose it.
                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 18), control 1699.
    ''' </summary>
    Private Sub PictureBoxField1699_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1699.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo above 8 also overruns the row. With a side of 32, ammo 9 gives 9 / 8 *
                    ' 30 = 33.75, drawn as 34 pixels, and the part past the control's edge is
                    ' clipped.
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 18) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 19), control 1700.
    ''' </summary>
    Private Sub PictureBoxField1700_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1700.Paint
        If script.MiniUnitInfoOn = True Then
            ' Only the listed codes draw anything; the Select has no other branch, so every other
            ' code leaves the picture as painted.
            Select Case script.FieldState(56, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 19) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 20), control 1701.
    ''' </summary>
    Private Sub PictureBoxField1701_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1701.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' A nearly full unit can look full. With a side of 32, energy 199 gives 29.85,
                    ' which rounds to 30 pixels, the whole width of the base.
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 20) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 21), control 1702.
    ''' </summary>
    Private Sub PictureBoxField1702_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1702.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a side of 32, ammo 7 gives 7 / 8 * 30 = 26.25, drawn as 26 pixels,
                    ' leaving the last 4 pixels of the row unfilled.
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 21) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 22), control 1703.
    ''' </summary>
    Private Sub PictureBoxField1703_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1703.Paint
        If script.MiniUnitInfoOn = True Then
            ' These handlers only read state. A change to Energy or Ammo appears here only once
            ' the picture box is repainted, since nothing in this handler triggers a repaint.
            Select Case script.FieldState(56, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 22) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 23), control 1704.
    ''' </summary>
    Private Sub PictureBoxField1704_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1704.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The rows are placed from the bottom edge, so the side length sets their
                    ' height. With a side of 8 the energy row starts at y 0 and the ammo row
                    ' covers y 4 to 6, leaving no image rows above the bars.
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 23) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 24), control 1705.
    ''' </summary>
    Private Sub PictureBoxField1705_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1705.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a side of 32, ammo 4 gives exactly 15 pixels, half the row, while ammo
                    ' 2 gives 7.5, which rounds to the even 8.
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 24) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 25), control 1706.
    ''' </summary>
    Private Sub PictureBoxField1706_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1706.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 20, energy 100 gives 100 / 200 * 18 = 9 pixels, half of the
                    ' 18 pixel base.
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 25) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 26), control 1707.
    ''' </summary>
    Private Sub PictureBoxField1707_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1707.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 26) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    ' All three fills lie within the bottom 8 pixel rows, so with a side of 32
                    ' rows 0 to 23 keep the square's image untouched.
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 27), control 1708.
    ''' </summary>
    Private Sub PictureBoxField1708_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1708.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 32, energy 150 gives 150 / 200 * 30 = 22.5, which rounds to
                    ' the even 22, so three quarters of the energy shows as 22 of 30 pixels.
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 27) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 28), control 1709.
    ''' </summary>
    Private Sub PictureBoxField1709_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1709.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With a side of 40 the base is 38 pixels wide on rows 32 to 34, and the ammo
                    ' row covers rows 36 to 38.
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 28) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (56, 29), the last square of row 56, control 56 * 30 + 29 + 1 = 1710.
    ''' </summary>
    Private Sub PictureBoxField1710_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1710.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(56, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(56, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a side of 40, ammo 6 gives 6 / 8 * 38 = 28.5, which rounds to the even
                    ' 28.
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(56, 29) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (57, 0). The second index wraps from 29 back to 0 and the first index steps up, so 57
    ''' * 30 + 0 + 1 = 1711 comes right after 1710 for (56, 29).
    ''' </summary>
    Private Sub PictureBoxField1711_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1711.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(57, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 40, energy 50 gives 50 / 200 * 38 = 9.5, which rounds up to
                    ' the even 10, unlike the 4.5 case that rounds down.
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(57, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(57, 0) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for square (57, 1), control 57 * 30 + 1 + 1 = 1712.
    ''' </summary>
    Private Sub PictureBoxField1712_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1712.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(57, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim baseEnRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim enRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(57, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a side of 20, ammo 8 gives exactly 18 pixels, filling the row from x 1
                    ' to 18.
                    Dim bulletsRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(57, 1) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, baseEnRect)
                    e.Graphics.FillRectangle(Brushes.Lime, enRect)
                    ' This is the last drawing step; after the Select the handler returns, and the
                    ' rest of the square shows whatever the picture box painted before this event.
                    e.Graphics.FillRectangle(Brushes.Yellow, bulletsRect)
            End Select
        End If
    End Sub

End Class
