' Paints a small status overlay on individual field cells while the mini unit-info display is on:
' a maroon track with a lime energy bar over it and a yellow ammo bar below. Each Paint handler is
' bound to one PictureBoxField control, from 1603 to 1624, and reads one cell, (53, 12) through
' (54, 3), from the shared FieldState, Energy and Ammo arrays, where the first index is the row.
' The handlers only read that state and FieldSideLength, so the arrays must hold current values
' before Windows raises Paint. Each handler checks the cell, builds three rectangles, then fills
' them in a fixed order.
Option Strict Off
Option Explicit On

Imports System.Media
Imports System.Runtime.CompilerServices

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form
#Region "描画"
    ''' <summary>
    ''' Each of these handlers paints the overlay for one fixed cell, and the control number is
    ''' row * 30 + column + 1. PictureBoxField1603 reads cell (53, 12) because 53 * 30 + 12 + 1
    ''' = 1603. A copied handler must take both indices from that formula, or it shows another
    ''' cell's values.
    ''' </summary>
    Private Sub PictureBoxField1603_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1603.Paint
        ' With the overlay off nothing is drawn. Because this runs on Paint, the bars show the
        ' current Energy and Ammo only after the control repaints.
        If MiniUnitInfoOn Then
            ' Only the FieldState values listed here draw bars, and every other value leaves
            ' through Exit Sub with nothing drawn. A new state that should show the overlay
            ' has to be added to this list in every handler.
            Select Case FieldState(53, 12)
                ' This matched branch is empty, so a listed state does nothing inside the Select
                ' and falls out past End Select into the drawing code. Removing this Case line
                ' would send those states to Case Else too, and no cell would get bars.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    ' The return comes before any rectangle is built, so the Energy and Ammo of a
                    ' cell in an unlisted state are never read here.
                    Exit Sub
            End Select
            ' x = 1 and width FieldSideLength - 2 leave a one-pixel margin on each side. The
            ' energy bar covers rows FieldSideLength - 8 to FieldSideLength - 6 and the ammo
            ' bar starts at FieldSideLength - 4. That keeps one free pixel row between the
            ' bars and the bottom row of the cell free below them.
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' The "/" operator divides in floating point, so partial energy still gives a
            ' partial bar; with "\" any energy below 200 would give width 0. The bar reaches
            ' full track width at 200. With FieldSideLength 32 the track is 30 pixels, and
            ' Energy 100 gives 100 / 200 * 30 = 15. CInt rounds halves to the even number, so
            ' Energy 30 gives 4.5, drawn 4, and Energy 50 gives 7.5, drawn 8.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 12) / 200 * (FieldSideLength - 2)), 3)
            ' Ammo is scaled against 8 in the same way. With a 30-pixel track, Ammo 3 gives 3
            ' / 8 * 30 = 11.25, drawn 11 wide, and Ammo 8 fills all 30. No track is drawn
            ' behind this bar, so zero ammo leaves its rows empty.
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 12) / 8 * (FieldSideLength - 2)), 3)
            ' The maroon track has to be filled before the energy bar, because later fills
            ' paint over earlier ones; swapping the two would hide the lime bar completely.
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            ' Energy 0 gives a zero-width bar and leaves only the maroon track visible. The
            ' lime bar covers the track exactly when Energy is 200.
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            ' The ammo rows, FieldSideLength - 4 to FieldSideLength - 2, do not overlap the energy
            ' rows, so this fill could move anywhere in the sequence without changing the picture.
            ' Like the energy bar it starts at x = 1, so both bars grow rightward from the same
            ' left edge.
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 13), since 53 * 30 + 13 + 1 = 1604; the body matches the handler above except
    ''' for the indices.
    ''' </summary>
    Private Sub PictureBoxField1604_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1604.Paint
        ' The Graphics in PaintEventArgs draws in the control's own coordinates, so x = 1 and the
        ' y offsets are measured from this PictureBox's top-left corner, not from the form.
        If MiniUnitInfoOn Then
            ' Still row 53, now column 13. Only the second index changes along this run of
            ' handlers until the column passes 29.
            Select Case FieldState(53, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 150 gives 150 / 200 * 30 = 22.5 on a 30-pixel track, and CInt rounds that
            ' half to the even 22, not 23.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 13) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 13) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 14): 53 * 30 + 14 + 1 = 1605.
    ''' </summary>
    Private Sub PictureBoxField1605_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1605.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(53, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            ' The y values are measured from FieldSideLength, so the bars sit at the cell's bottom
            ' only when the control's height equals FieldSideLength. The control's own Size is
            ' never read here.
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 14) / 200 * (FieldSideLength - 2)), 3)
            ' Ammo 1 gives 1 / 8 * 30 = 3.75, drawn 4 wide. Ammo is the coarser bar, since each
            ' unit adds 3.75 pixels on a 30-pixel track.
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 14) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 15): 53 * 30 + 15 + 1 = 1606.
    ''' </summary>
    Private Sub PictureBoxField1606_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1606.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(53, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Near the top, rounding makes the bar look full early. Energy 197 gives 29.55, drawn
            ' 30, the same width as Energy 200, while 196 gives 29.4, drawn 29.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 15) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 15) / 8 * (FieldSideLength - 2)), 3)
            ' Brushes.Maroon, Lime and Yellow are the shared stock brushes of System.Drawing, so
            ' no brush is created or disposed on each paint.
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 16): 53 * 30 + 16 + 1 = 1607.
    ''' </summary>
    Private Sub PictureBoxField1607_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1607.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(53, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Small energy can vanish at the low end. Energy 3 gives 0.45, drawn 0, so only maroon
            ' shows, and Energy 4 gives 0.6, the first value drawn 1 pixel wide.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 16) / 200 * (FieldSideLength - 2)), 3)
            ' Ammo 6 gives 6 / 8 * 30 = 22.5, which half-to-even rounding draws 22 wide, while
            ' Ammo 2 gives 7.5 and is drawn 8.
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 16) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 17): 53 * 30 + 17 + 1 = 1608.
    ''' </summary>
    Private Sub PictureBoxField1608_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1608.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(53, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            ' The track width follows FieldSideLength. With a side of 40 the track is 38 pixels
            ' and spans x = 1 to 38, leaving x = 0 and x = 39 uncovered.
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' With that 40-pixel side, Energy 100 gives 100 / 200 * 38 = 19, exactly half the
            ' track.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 17) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 17) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 18): 53 * 30 + 18 + 1 = 1609.
    ''' </summary>
    Private Sub PictureBoxField1609_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1609.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(53, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            ' With a side of 24, the energy rows are y = 16 to 18, the gap row is 19, the ammo
            ' rows are 20 to 22, and row 23 stays clear.
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 18) / 200 * (FieldSideLength - 2)), 3)
            ' With the same 24-pixel side the ammo width scale is 22, and Ammo 4 gives 4 / 8 * 22
            ' = 11, exactly half.
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 18) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 19): 53 * 30 + 19 + 1 = 1610.
    ''' </summary>
    Private Sub PictureBoxField1610_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1610.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(53, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' The energy scale is the fixed 200 and reads no other property of the cell, so two
            ' cells with equal Energy draw equal bars whatever their listed FieldState value.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 19) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 19) / 8 * (FieldSideLength - 2)), 3)
            ' Only this first fill paints a fixed-width strip, and the lime and yellow widths
            ' depend on the cell's values. A listed cell with zero energy therefore still shows
            ' the maroon strip.
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 20): 53 * 30 + 20 + 1 = 1611.
    ''' </summary>
    Private Sub PictureBoxField1611_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1611.Paint
        If MiniUnitInfoOn Then
            ' A listed state with Energy 0 and Ammo 0 still draws the maroon track here. That is
            ' what sets such a cell apart from one whose state is not listed, which shows nothing.
            Select Case FieldState(53, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 20) / 200 * (FieldSideLength - 2)), 3)
            ' Ammo 5 gives 5 / 8 * 30 = 18.75, drawn 19, and Ammo 7 gives 26.25, drawn 26.
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 20) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 21): 53 * 30 + 21 + 1 = 1612.
    ''' </summary>
    Private Sub PictureBoxField1612_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1612.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(53, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            ' All three rectangles are 3 pixels high, set by the last constructor argument.
            ' Raising the energy height to 4 would cover the gap row at FieldSideLength - 5 and
            ' make the bars touch.
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 21) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 21) / 8 * (FieldSideLength - 2)), 3)
            ' Each fill paints onto the control only for this paint pass, and nothing is kept
            ' between calls. The bars are therefore rebuilt from the arrays on every Paint.
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 22): 53 * 30 + 22 + 1 = 1613.
    ''' </summary>
    Private Sub PictureBoxField1613_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1613.Paint
        If MiniUnitInfoOn Then
            ' Only the state number is tested, and no other property of the cell is read, so every
            ' listed state gets the same three colours.
            Select Case FieldState(53, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 10 gives 10 / 200 * 30 = 1.5, which CInt rounds up to the even 2.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 22) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 22) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 23): 53 * 30 + 23 + 1 = 1614.
    ''' </summary>
    Private Sub PictureBoxField1614_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1614.Paint
        If MiniUnitInfoOn Then
            ' The cell indices are literals, so this handler keeps reading (53, 23) even if the
            ' control is moved or resized on the form.
            Select Case FieldState(53, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 23) / 200 * (FieldSideLength - 2)), 3)
            ' In the range 0 to 8, only Ammo 8 fills the 30-pixel track exactly, since 8 / 8 * 30
            ' = 30. Ammo 7 stops 4 pixels short at 26.
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 23) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 24): 53 * 30 + 24 + 1 = 1615.
    ''' </summary>
    Private Sub PictureBoxField1615_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1615.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(53, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            ' The track starts at x = 1 with width FieldSideLength - 2, so its last covered column
            ' is x = FieldSideLength - 2. With a 32-pixel side that is x = 30, and x = 31 stays
            ' clear.
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 24) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 24) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            ' Yellow is filled last in every handler. Since no other fill touches the ammo rows,
            ' the order matters only between maroon and lime.
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 25): 53 * 30 + 25 + 1 = 1616.
    ''' </summary>
    Private Sub PictureBoxField1616_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1616.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(53, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 50 gives 50 / 200 * 30 = 7.5, drawn 8, on a 32-pixel side. On a 40-pixel side
            ' it gives 50 / 200 * 38 = 9.5, drawn 10, both halves going to the even neighbour.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 25) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 25) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 26): 53 * 30 + 26 + 1 = 1617.
    ''' </summary>
    Private Sub PictureBoxField1617_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1617.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(53, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Each width is the value's fraction times FieldSideLength - 2, so doubling
            ' FieldSideLength roughly doubles every bar width.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 26) / 200 * (FieldSideLength - 2)), 3)
            ' Ammo 3 with a 24-pixel side gives 3 / 8 * 22 = 8.25, drawn 8.
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 26) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 27): 53 * 30 + 27 + 1 = 1618.
    ''' </summary>
    Private Sub PictureBoxField1618_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1618.Paint
        If MiniUnitInfoOn Then
            ' Reading FieldState(53, 27) needs the array's second dimension to reach at least 27,
            ' and the handler for column 29 needs it to reach 29.
            Select Case FieldState(53, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 27) / 200 * (FieldSideLength - 2)), 3)
            ' Ammo 1 with a 40-pixel side gives 1 / 8 * 38 = 4.75, drawn 5.
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 27) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 28): 53 * 30 + 28 + 1 = 1619.
    ''' </summary>
    Private Sub PictureBoxField1619_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1619.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(53, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            ' rectangleE never depends on the cell, so it is the same in every handler. Only
            ' rectangleEn and rectangleA change with the cell's values.
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 28) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 28) / 8 * (FieldSideLength - 2)), 3)
            ' Without this maroon fill, the part of the track to the right of a partial energy bar
            ' would show whatever the control had painted beneath.
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (53, 29), the last column of row 53: 53 * 30 + 29 + 1 = 1620.
    ''' </summary>
    Private Sub PictureBoxField1620_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1620.Paint
        If MiniUnitInfoOn Then
            ' Column 29 is the highest column index in this numbering. The next control, 1621,
            ' starts row 54 at column 0.
            Select Case FieldState(53, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 120 gives 120 / 200 * 30 = 18, a whole number, so no rounding applies.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(53, 29) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(53, 29) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' The column wraps from 29 back to 0 here: 54 * 30 + 0 + 1 = 1621, so this control reads
    ''' the first cell of row 54 and not (53, 30).
    ''' </summary>
    Private Sub PictureBoxField1621_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1621.Paint
        If MiniUnitInfoOn Then
            ' Working the formula backwards gives (1621 - 1) \ 30 = 54 for the row and (1621 - 1)
            ' Mod 30 = 0 for the column, the indices used here.
            Select Case FieldState(54, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 25 gives 25 / 200 * 30 = 3.75, drawn 4.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(54, 0) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(54, 0) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (54, 1): 54 * 30 + 1 + 1 = 1622.
    ''' </summary>
    Private Sub PictureBoxField1622_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1622.Paint
        If MiniUnitInfoOn Then
            ' (1622 - 1) \ 30 = 54 and (1622 - 1) Mod 30 = 1, matching this handler's indices.
            Select Case FieldState(54, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(54, 1) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(54, 1) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            ' The lime bar shares the track's y and height, so it reads as a fill level within the
            ' track. The ammo bar has no track, so its length is judged against the cell's width
            ' alone.
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (54, 2): 54 * 30 + 2 + 1 = 1623.
    ''' </summary>
    Private Sub PictureBoxField1623_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1623.Paint
        If MiniUnitInfoOn Then
            ' (1623 - 1) \ 30 = 54 and (1623 - 1) Mod 30 = 2, matching this handler's indices.
            Select Case FieldState(54, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(54, 2) / 200 * (FieldSideLength - 2)), 3)
            ' Ammo 2 on a 40-pixel side gives 2 / 8 * 38 = 9.5, drawn 10, the even neighbour.
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(54, 2) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
    ''' <summary>
    ''' Cell (54, 3): 54 * 30 + 3 + 1 = 1624.
    ''' </summary>
    Private Sub PictureBoxField1624_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1624.Paint
        If MiniUnitInfoOn Then
            ' Cell (54, 3) is the last one handled in this region, since 1624 - 1 = 1623 gives
            ' 1623 \ 30 = 54 and 1623 Mod 30 = 3.
            Select Case FieldState(54, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleE As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy 200 gives 200 / 200 * 30 = 30 exactly, so no rounding is involved at the full
            ' mark.
            Dim rectangleEn As New Rectangle(1, FieldSideLength - 8, CInt(Energy(54, 3) / 200 * (FieldSideLength - 2)), 3)
            Dim rectangleA As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(54, 3) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleEn)
            ' The last fill of the region. After it the control shows the bars over whatever the
            ' PictureBox painted before raising Paint.
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
#End Region
End Class
