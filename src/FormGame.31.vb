' Draws a small status overlay on one row of board cells: twenty-two Paint handlers, one per
' picture box, each tied to a fixed cell in row index 4 of the class-level FieldState, Energy and
' Ammo arrays. When MiniUnitInfoOn is set and the cell's state is one of twelve listed codes, the
' handler paints two thin bars along the bottom of its box: a lime energy bar over a maroon
' backing, and a yellow ammo bar below it. Bar lengths scale with FieldSideLength, so the same
' arithmetic works at any field size. The handlers only read shared state and run only when a box
' repaints, so code that changes the flag or the arrays must make the affected boxes repaint
' before the bars update.
Option Strict On

Imports System.Math
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Box 129 reads cell (4, 8); in every handler here the second index is the box number minus
    ''' 121, so box 150 reads (4, 29). A PictureBox raises Paint after drawing its image, so these
    ''' bars overlay the picture rather than replace it.
    ''' </summary>
    Private Sub PictureBoxField129_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField129.Paint
        'infobox
        If MiniUnitInfoOn Then
            ' There is no Case Else, so any state code not listed draws nothing and the box shows
            ' only its image.
            Select Case FieldState(4, 8)
                ' The twelve codes are identical in all twenty-two handlers; changing the set
                ' means editing every list, or bars will appear on some boxes and not on others.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' All three rectangles start at x = 1 with a height of 3, and the full width
                    ' is FieldSideLength - 2, so a one-pixel margin stays free on each side.
                    With e.Graphics
                        ' The backing strip spans the whole inner width of the energy row; with
                        ' FieldSideLength = 50 it covers x 1 to 48 and y 42 to 44.
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        ' VB's / operator yields a Double even for integer operands, so nothing is
                        ' truncated before scaling, and CInt then rounds half to even. With side
                        ' 40 the inner width is 38, and Energy 150 gives 0.75 * 38 = 28.5, which
                        ' rounds to 28. Energy 200 exactly fills the backing, and Energy 0 gives
                        ' width 0.
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 8) / 200 * (FieldSideLength - 2)), 3)
                        ' The ammo row starts at FieldSideLength - 4, leaving one blank line below
                        ' the energy row, and scales Ammo over 8. With side 50, Ammo 3 gives 3 / 8
                        ' * 48 = 18 pixels. This row has no maroon backing, so only the filled
                        ' part shows.
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 8) / 8 * (FieldSideLength - 2)), 3)
                        ' The backing is filled first so that the lime bar painted next covers its
                        ' left part, and the maroon that remains shows the missing energy.
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 130, cell (4, 9). With FieldSideLength = 32 the inner width is 30, so Energy 100 draws a
    ''' 15-pixel lime bar and Ammo 8 draws a full 30-pixel yellow bar.
    ''' </summary>
    Private Sub PictureBoxField130_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField130.Paint
        'infobox
        If MiniUnitInfoOn Then
            ' This index must match the Energy and Ammo indices below, or the bars would describe
            ' a different cell from the one whose state was checked.
            Select Case FieldState(4, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 9) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 9) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 131, cell (4, 10). With side 40 (inner width 38), Energy 50 gives 9.5, which CInt rounds
    ''' to the even value 10.
    ''' </summary>
    Private Sub PictureBoxField131_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField131.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 10) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 10) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 132, cell (4, 11). The scale maps 0 to 200 onto the backing's width. A value of 250 at
    ''' inner width 48 would give 60 pixels, reaching past the backing until the box edge clips it.
    ''' </summary>
    Private Sub PictureBoxField132_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField132.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 11) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 11) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 133, cell (4, 12). Each unit of Ammo adds one eighth of the inner width, for example 6
    ''' pixels per unit when FieldSideLength is 50.
    ''' </summary>
    Private Sub PictureBoxField133_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField133.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 12) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 12) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 134, cell (4, 13). Ammo 0 gives a zero-width yellow rectangle, so nothing yellow
    ''' appears, but the maroon backing is still drawn whenever the state qualifies.
    ''' </summary>
    Private Sub PictureBoxField134_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField134.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 13) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 13) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 135, cell (4, 14). With MiniUnitInfoOn False the handler draws nothing, whatever the
    ''' cell's state or values.
    ''' </summary>
    Private Sub PictureBoxField135_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField135.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 14) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 14) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 136, cell (4, 15). The bars use the bottom eight rows of pixels: energy at side-8 to
    ''' side-6, a blank line at side-5, ammo at side-4 to side-2, and the last row left empty.
    ''' </summary>
    Private Sub PictureBoxField136_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField136.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 15) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 15) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 137, cell (4, 16). With side 64 (inner width 62), Energy 120 gives 37.2, which rounds to
    ''' 37, and Ammo 5 gives 38.75, which rounds to 39.
    ''' </summary>
    Private Sub PictureBoxField137_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField137.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 16) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 16) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 138, cell (4, 17). The Brushes members are shared system brushes, so they are used
    ''' directly and not disposed here.
    ''' </summary>
    Private Sub PictureBoxField138_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField138.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 17) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 17) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 139, cell (4, 18). The rectangles are rebuilt from the current FieldSideLength on every
    ''' paint, so a change in field size takes effect at the next repaint with no cached geometry.
    ''' </summary>
    Private Sub PictureBoxField139_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField139.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 18) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 18) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 140, cell (4, 19). With side 48 (inner width 46), Energy 10 gives 2.3, which rounds to
    ''' 2, and Ammo 1 gives 5.75, which rounds to 6.
    ''' </summary>
    Private Sub PictureBoxField140_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField140.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 19) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 19) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 141, cell (4, 20). The Handles clause binds this method to the box field, so renaming
    ''' that field requires updating this clause.
    ''' </summary>
    Private Sub PictureBoxField141_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField141.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 20) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 20) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 142, cell (4, 21). With side 36 (inner width 34), Ammo 4 fills exactly half the row, 17
    ''' pixels.
    ''' </summary>
    Private Sub PictureBoxField142_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField142.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 21) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 21) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 143, cell (4, 22). Rounding can make a nearly full bar look full: Energy 199 at inner
    ''' width 48 gives 47.76, which rounds to 48.
    ''' </summary>
    Private Sub PictureBoxField143_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField143.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 22) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 22) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 144, cell (4, 23). States such as 3, 6 or 9 are not listed, so those cells get no bars
    ''' even if their Energy or Ammo is nonzero.
    ''' </summary>
    Private Sub PictureBoxField144_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField144.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 23) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 23) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 145, cell (4, 24). With side 30 (inner width 28), Energy 25 gives 3.5, which rounds to
    ''' the even value 4, and Ammo 2 gives 7.
    ''' </summary>
    Private Sub PictureBoxField145_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField145.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 24) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 24) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 146, cell (4, 25). At inner width 48, Energy 1 gives 0.24 and Energy 2 gives 0.48, both
    ''' rounding to 0, so very low energy shows only maroon. Energy 3 gives 0.72, which is the first
    ''' value to show a pixel.
    ''' </summary>
    Private Sub PictureBoxField146_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField146.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 25) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 25) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 147, cell (4, 26). With side 60 (inner width 58), Ammo 7 gives 50.75, which rounds to
    ''' 51, leaving the row 7 pixels short of full.
    ''' </summary>
    Private Sub PictureBoxField147_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField147.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 26) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 26) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 148, cell (4, 27). The 3-pixel bar height is fixed and does not scale with
    ''' FieldSideLength, so on larger fields only the bar lengths grow.
    ''' </summary>
    Private Sub PictureBoxField148_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField148.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 27) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 27) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 149, cell (4, 28). With side 100 (inner width 98), Energy 75 gives 36.75, which rounds
    ''' to 37, and Ammo 6 gives 73.5, which rounds to the even value 74.
    ''' </summary>
    Private Sub PictureBoxField149_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField149.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 28) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 28) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 150, cell (4, 29), the highest second index handled in this file; it uses the same codes
    ''' and scaling as the other handlers.
    ''' </summary>
    Private Sub PictureBoxField150_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField150.Paint
        'infobox
        If MiniUnitInfoOn Then
            Select Case FieldState(4, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    With e.Graphics
                        Dim rect1 As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                        Dim rect2 As New Rectangle(1, FieldSideLength - 8, CInt(Energy(4, 29) / 200 * (FieldSideLength - 2)), 3)
                        Dim rect3 As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(4, 29) / 8 * (FieldSideLength - 2)), 3)
                        .FillRectangle(Brushes.Maroon, rect1)
                        .FillRectangle(Brushes.Lime, rect2)
                        .FillRectangle(Brushes.Yellow, rect3)
                    End With

            End Select
        End If
    End Sub
End Class
