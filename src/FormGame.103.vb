' Draws a small status overlay of two horizontal bars along the bottom of twenty-two field cells,
' one Paint handler per PictureBox. Each handler reads row 57 of the shared FormGame arrays at its
' own second index, from 2 for PictureBoxField1713 up to 23 for PictureBoxField1734. Each draws
' only when the form-wide MiniUnitInfoOn flag is True and FieldState at its slot holds one of
' twelve accepted codes. It then fills a maroon track, a lime energy bar scaled against 200 and a
' yellow ammo bar scaled against 8, all sized from FieldSideLength.
Option Strict Off
Option Explicit On
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form
#Region "Рисование элементов поля"
    'Номер_элемента: 57
    'Позиция на поле: 1/21
    Private Sub PictureBoxField1713_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1713.Paint
        ' The overlay is opt-in: with MiniUnitInfoOn False the handler returns at once and the box
        ' shows only its own content, so clearing the flag hides these bars on the next repaint.
        If MiniUnitInfoOn = True Then
            ' FieldState(57, 2) acts as a filter: the twelve listed codes carry on to the drawing
            ' below, while any other value, including 0 and the gaps 3, 6, 9 and 12 to 15, leaves
            ' through Case Else before anything is drawn.
            Select Case FieldState(57, 2)
                ' An empty Case body does nothing, and since Visual Basic never falls through
                ' between cases, control resumes after End Select; only Case Else changes the
                ' flow.
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                ' Reaching this branch means the code is not one of the twelve accepted values, so
                ' this cell gets no bars at all.
                Case Else
                    Exit Sub
            End Select
            ' The track spans x = 1 to x = FieldSideLength - 2, leaving one pixel clear at each
            ' side of a box that is FieldSideLength wide, and fills three rows starting eight
            ' pixels above the bottom.
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' The / operator is true division, not integer division, and with Option Strict Off
            ' the resulting width is narrowed to Integer implicitly, rounding to nearest with ties
            ' to even. With FieldSideLength 40 the track is 38 wide, so Energy 100 gives 19 and
            ' Energy 150 gives 28.5, drawn as 28.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 2) / 200 * (FieldSideLength - 2), 3)
            ' The ammo bar sits four pixels above the bottom, one empty row below the energy
            ' strip, and scales against 8 with no track behind it; with FieldSideLength 40, Ammo 4
            ' gives 19 pixels and Ammo 8 fills all 38.
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 2) / 8 * (FieldSideLength - 2), 3)
            ' The maroon track must be filled first so the lime bar painted next covers its left
            ' part; the maroon still visible then shows the share of 200 that is missing.
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            ' Energy 0 gives a zero-width rectangle, leaving only the maroon track visible.
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            ' Yellow does not overlap the other two rectangles, so its place in the drawing order
            ' does not change the result.
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 1/22
    Private Sub PictureBoxField1714_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1714.Paint
        ' Same flag test and layout as the previous handler; only the second index differs, here
        ' 3, so this box mirrors slot 3 of FieldState, Energy and Ammo.
        If MiniUnitInfoOn = True Then
            ' Codes 1, 4, 7, 10 and 16 carry the colour notes in the cases below; 2, 5, 8, 11 and
            ' 17 to 19 are accepted alongside them without notes.
            Select Case FieldState(57, 3)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Worked value with FieldSideLength 32: the track is 30 wide, so Energy 50 gives 50 /
            ' 200 * 30 = 7.5, which rounds to the even 8.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 3) / 200 * (FieldSideLength - 2), 3)
            ' Ammo 3 at the same size gives 3 / 8 * 30 = 11.25, drawn as 11 pixels.
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 3) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 1/23
    Private Sub PictureBoxField1715_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1715.Paint
        If MiniUnitInfoOn = True Then
            ' Reads index 4; nothing ties an array slot to its control except these literals, so
            ' changing 57 or 4 here would make this box show another slot's values.
            Select Case FieldState(57, 4)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            ' Every rectangle's position depends only on FieldSideLength, so all these cells draw
            ' their bars at the same offsets inside their own box.
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 4) / 200 * (FieldSideLength - 2), 3)
            ' An Ammo of 0 gives zero width, so no yellow appears at all, unlike energy, whose
            ' maroon track stays visible whenever the cell is drawn.
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 4) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 1/24
    Private Sub PictureBoxField1716_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1716.Paint
        If MiniUnitInfoOn = True Then
            ' Slot 5 drives this box; the accepted-code list is identical in each handler, so
            ' adding a code means editing every Select Case in the region.
            Select Case FieldState(57, 5)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 200 with FieldSideLength 40 gives exactly 38, the full track width, which is
            ' the full mark of the 200 scale.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 5) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 5) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/1
    Private Sub PictureBoxField1717_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1717.Paint
        If MiniUnitInfoOn = True Then
            ' Reads index 6 for the box with the existing position note 2/1, continuing the same
            ' row 57 of the arrays.
            Select Case FieldState(57, 6)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            ' Height 3 at offset FieldSideLength - 8 covers rows FieldSideLength - 8 to
            ' FieldSideLength - 6; for FieldSideLength 40 that is rows 32 to 34.
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 6) / 200 * (FieldSideLength - 2), 3)
            ' The ammo strip covers rows FieldSideLength - 4 to FieldSideLength - 2, so row
            ' FieldSideLength - 5 stays unpainted between the two bars and the bottom row stays
            ' unpainted too.
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 6) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/2
    Private Sub PictureBoxField1718_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1718.Paint
        If MiniUnitInfoOn = True Then
            ' Index 7 is tested here; any code outside the accepted list leaves the box with no
            ' overlay.
            Select Case FieldState(57, 7)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' With FieldSideLength 24 the track is 22 wide; Energy 120 gives 0.6 * 22 = 13.2,
            ' drawn as 13.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 7) / 200 * (FieldSideLength - 2), 3)
            ' Ammo 5 at the same size gives 5 / 8 * 22 = 13.75, drawn as 14.
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 7) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/3
    Private Sub PictureBoxField1719_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1719.Paint
        If MiniUnitInfoOn = True Then
            ' Slot 8 of FieldState decides whether this box is drawn; a code of 3 here, for
            ' example, skips all three fills.
            Select Case FieldState(57, 8)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 8) / 200 * (FieldSideLength - 2), 3)
            ' Ammo 7 with FieldSideLength 40 gives 7 / 8 * 38 = 33.25, drawn as 33.
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 8) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/4
    Private Sub PictureBoxField1720_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1720.Paint
        If MiniUnitInfoOn = True Then
            ' Index 9 is read in all three arrays in this handler, so the filter and both bars
            ' always refer to the same slot.
            Select Case FieldState(57, 9)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 10 with FieldSideLength 40 gives 1.9, drawn as 2 pixels, so a low but nonzero
            ' value still shows as a sliver.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 9) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 9) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/5
    Private Sub PictureBoxField1721_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1721.Paint
        If MiniUnitInfoOn = True Then
            ' Reads slot 10; codes 16 to 19 form the only contiguous run in the accepted list, the
            ' others come in pairs.
            Select Case FieldState(57, 10)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 199 with FieldSideLength 40 gives 37.81, drawn as 38, so the bar can look
            ' full just below the 200 mark.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 10) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 10) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/6
    Private Sub PictureBoxField1722_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1722.Paint
        If MiniUnitInfoOn = True Then
            ' Index 11 is the filter slot for this box, checked before any rectangle is built.
            Select Case FieldState(57, 11)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 11) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 11) / 8 * (FieldSideLength - 2), 3)
            ' Brushes.Maroon and the other stock brushes are shared system objects, so they are
            ' used directly without being created or disposed here.
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/7
    Private Sub PictureBoxField1723_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1723.Paint
        If MiniUnitInfoOn = True Then
            ' Slot 12 of FieldState is tested for this box, with the same twelve accepted codes as
            ' the other handlers.
            Select Case FieldState(57, 12)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' e.Graphics belongs to the paint event and is valid only during this call, which is
            ' why all drawing happens inside the handler.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 12) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 12) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/8
    Private Sub PictureBoxField1724_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1724.Paint
        If MiniUnitInfoOn = True Then
            ' Reads index 13; the handler keeps no state of its own, so each repaint reflects
            ' whatever the arrays hold at that moment.
            Select Case FieldState(57, 13)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 13) / 200 * (FieldSideLength - 2), 3)
            ' Ammo 1 with FieldSideLength 40 gives 38 / 8 = 4.75, drawn as 5 pixels.
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 13) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/9
    Private Sub PictureBoxField1725_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1725.Paint
        If MiniUnitInfoOn = True Then
            ' Index 14 drives this box; a code of 0 exits through Case Else like any unlisted
            ' value.
            Select Case FieldState(57, 14)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 25 with FieldSideLength 40 gives 4.75, drawn as 5, matching one eighth of the
            ' track.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 14) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 14) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/10
    Private Sub PictureBoxField1726_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1726.Paint
        If MiniUnitInfoOn = True Then
            ' Slot 15 is read for the filter and the two bars.
            Select Case FieldState(57, 15)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' With FieldSideLength 36 the track is 34 wide; Energy 100 gives exactly 17, half the
            ' track.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 15) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 15) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/11
    Private Sub PictureBoxField1727_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1727.Paint
        If MiniUnitInfoOn = True Then
            ' Index 16 for this box; the flag check above runs first, so FieldState is not even
            ' read while the overlay is off.
            Select Case FieldState(57, 16)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 70 with FieldSideLength 40 gives 13.3, drawn as 13.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 16) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 16) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/12
    Private Sub PictureBoxField1728_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1728.Paint
        If MiniUnitInfoOn = True Then
            ' Slot 17 decides whether this box shows bars.
            Select Case FieldState(57, 17)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 17) / 200 * (FieldSideLength - 2), 3)
            ' Ammo 2 with FieldSideLength 36 gives 34 / 4 = 8.5, which rounds to the even 8.
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 17) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/13
    Private Sub PictureBoxField1729_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1729.Paint
        If MiniUnitInfoOn = True Then
            ' Index 18 is read in the filter and in both width calculations below.
            Select Case FieldState(57, 18)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 180 with FieldSideLength 40 gives 34.2, drawn as 34, leaving 4 maroon pixels
            ' at the right.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 18) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 18) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/14
    Private Sub PictureBoxField1730_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1730.Paint
        If MiniUnitInfoOn = True Then
            ' Slot 19 drives this box with the same accepted codes.
            Select Case FieldState(57, 19)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 19) / 200 * (FieldSideLength - 2), 3)
            ' Ammo 6 with FieldSideLength 40 gives 28.5, which rounds to the even 28.
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 19) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/15
    Private Sub PictureBoxField1731_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1731.Paint
        If MiniUnitInfoOn = True Then
            ' Index 20 is read here.
            Select Case FieldState(57, 20)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' FieldSideLength enters both the offset and the width, so a larger cell size
            ' stretches the bars while keeping their height at 3 pixels.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 20) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 20) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/16
    Private Sub PictureBoxField1732_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1732.Paint
        If MiniUnitInfoOn = True Then
            ' Slot 21 is the filter for this box.
            Select Case FieldState(57, 21)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 60 with FieldSideLength 32 gives 0.3 * 30 = 9 exactly.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 21) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 21) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/17
    Private Sub PictureBoxField1733_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1733.Paint
        If MiniUnitInfoOn = True Then
            ' Index 22 drives this box.
            Select Case FieldState(57, 22)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 90 with FieldSideLength 24 gives 0.45 * 22 = 9.9, drawn as 10.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 22) / 200 * (FieldSideLength - 2), 3)
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 22) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
    'Номер_элемента: 57
    'Позиция на поле: 2/18
    Private Sub PictureBoxField1734_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1734.Paint
        If MiniUnitInfoOn = True Then
            ' Index 23 is the last slot of row 57 read in this region, for the box with the
            ' position note 2/18.
            Select Case FieldState(57, 23)
                Case 1 'Игрок красный
                Case 2
                Case 4 'Игрок синий
                Case 5
                Case 7 'Игрок зеленый
                Case 8
                Case 10 'Игрок серый
                Case 11
                Case 16 'Игрок голубой
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim EnergyRectangleBG As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 40 with FieldSideLength 40 gives 0.2 * 38 = 7.6, drawn as 8.
            Dim EnergyRectangle As New Rectangle(1, FieldSideLength - 8, Energy(57, 23) / 200 * (FieldSideLength - 2), 3)
            ' Ammo 8 fills the whole 38-pixel width, the same span as the maroon track above it.
            Dim AmmoRectangle As New Rectangle(1, FieldSideLength - 4, Ammo(57, 23) / 8 * (FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangleBG)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
        End If
    End Sub
#End Region
End Class
