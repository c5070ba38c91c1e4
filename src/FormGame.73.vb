' Draws small status bars over the tiles of one row of the play field, with one Paint handler per
' PictureBox, for cells (35, 2) through (35, 23) of the shared FieldState, Energy and Ammo arrays.
' Each handler does nothing unless MiniUnitInfoOn is set. It then checks the cell's FieldState
' code, and for the twelve listed codes it fills a maroon track, a lime energy bar over it and a
' yellow ammo bar below. All sizes derive from FieldSideLength, so the same code fits any tile
' size. The handlers only read shared state and need no call order beyond WinForms raising Paint.
Option Strict On
Option Explicit On
Option Infer Off

Partial Public Class FormGame
    Inherits Form

    ''' <summary>
    ''' Paints the bars for cell (35, 2). In every handler here the control number is 30 times the
    ''' first index plus the second index plus one, here 1050 + 2 + 1 = 1053, which helps when
    ''' checking or adding a handler.
    ''' </summary>
    Private Sub PictureBoxField1053_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1053.Paint
        ' The flag is read at paint time, so turning it on or off shows only after the box is
        ' repainted; while it is off the box keeps only what it drew itself.
        If MiniUnitInfoOn Then
            ' Only codes 1, 2, 4, 5, 7, 8, 10, 11 and 16 through 19 draw bars; any other code,
            ' including 0, 3, 6, 9, 12 to 15 and anything above 19, falls out of the Select with
            ' nothing drawn.
            Select Case FieldState(35, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The track starts one pixel in from the left and is FieldSideLength - 2 wide,
                    ' leaving a one-pixel margin on each side; with FieldSideLength 40 it covers x
                    ' 1 to 38 on rows 32 to 34.
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy is scaled against 200 with floating division, so small values are not
                    ' truncated before the multiply; with FieldSideLength 40, Energy 100 gives 100
                    ' / 200 * 38 = 19 pixels.
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 2) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo is scaled against 8 and drawn one empty row below the energy bars; with
                    ' FieldSideLength 40 and Ammo 3, 3 / 8 * 38 = 14.25 rounds to 14 pixels on
                    ' rows 36 to 38.
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 2) / 8 * (FieldSideLength - 2)), 3)
                    ' The track must be filled before the lime bar, because a later fill covers an
                    ' earlier one; if the order were swapped, the maroon would hide the energy.
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    ' The lime fill shares the track's origin and height, so at Energy 200 it
                    ' exactly covers the track and at 0 it leaves the track all maroon.
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    ' The yellow bar has no track behind it, so at Ammo 0 its row stays as the
                    ' tile drew it.
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 3); 1050 + 3 + 1 = 1054.
    ''' </summary>
    Private Sub PictureBoxField1054_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1054.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 3) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 3) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 4); 1050 + 4 + 1 = 1055.
    ''' </summary>
    Private Sub PictureBoxField1055_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1055.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 4) / 200 * (FieldSideLength - 2)), 3)
                    ' A full Ammo of 8 gives the whole track width, FieldSideLength - 2; half, 4,
                    ' gives half of it.
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 4) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 5); 1050 + 5 + 1 = 1056.
    ''' </summary>
    Private Sub PictureBoxField1056_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1056.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 5) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 5) / 8 * (FieldSideLength - 2)), 3)
                    ' Brushes.Maroon, Lime and Yellow are shared library brushes, so nothing is
                    ' created or disposed on each paint.
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 6); 1050 + 6 + 1 = 1057.
    ''' </summary>
    Private Sub PictureBoxField1057_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1057.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With a tile size of 8 the energy row sits at y 0 to 2 and the ammo row at y
                    ' 4 to 6; a smaller FieldSideLength pushes the energy row above the top edge.
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 6) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 6) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 7); 1050 + 7 + 1 = 1058.
    ''' </summary>
    Private Sub PictureBoxField1058_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1058.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Small energies can round to nothing: with FieldSideLength 40, Energy 2 gives
                    ' 2 / 200 * 38 = 0.38, which CInt turns into 0, so no lime shows.
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 7) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 7) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 8); 1050 + 8 + 1 = 1059.
    ''' </summary>
    Private Sub PictureBoxField1059_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1059.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 8) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 40, Ammo 1 gives 38 / 8 = 4.75, which rounds to a
                    ' 5-pixel yellow bar.
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 8) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 9); 1050 + 9 + 1 = 1060.
    ''' </summary>
    Private Sub PictureBoxField1060_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1060.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 9)
                ' The code list is repeated in each handler, so a newly drawable FieldState code
                ' must be added to every Select here before it shows on all these tiles.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 9) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 9) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 10); 1050 + 10 + 1 = 1061.
    ''' </summary>
    Private Sub PictureBoxField1061_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1061.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' CInt rounds halves to the even neighbour, so with FieldSideLength 40, Energy
                    ' 50 gives 9.5 and a 10-pixel bar, while Energy 150 gives 28.5 and a 28-pixel
                    ' bar.
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 10) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 10) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 11); 1050 + 11 + 1 = 1062.
    ''' </summary>
    Private Sub PictureBoxField1062_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1062.Paint
        If MiniUnitInfoOn Then
            ' Only the second index changes from one handler to the next; the first stays 35
            ' throughout.
            Select Case FieldState(35, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 11) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 11) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 12); 1050 + 12 + 1 = 1063.
    ''' </summary>
    Private Sub PictureBoxField1063_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1063.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 12) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 12) / 8 * (FieldSideLength - 2)), 3)
                    ' All drawing goes to e.Graphics, which the PictureBox hands over after
                    ' drawing its own image, so the bars overlay the tile picture.
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 13); 1050 + 13 + 1 = 1064.
    ''' </summary>
    Private Sub PictureBoxField1064_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1064.Paint
        If MiniUnitInfoOn Then
            ' FieldState, Energy and Ammo are read at the same index pair, so the three arrays
            ' must hold one cell's data at one position.
            Select Case FieldState(35, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 13) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 13) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 14); 1050 + 14 + 1 = 1065.
    ''' </summary>
    Private Sub PictureBoxField1065_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1065.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 14) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo is read once per paint, so a change to it shows only on the next
                    ' repaint of this box.
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 14) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 15); 1050 + 15 + 1 = 1066.
    ''' </summary>
    Private Sub PictureBoxField1066_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1066.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 15)
                ' Codes 3, 6 and 9 sit between drawn codes but are not listed, so such cells get
                ' no bars even with the flag on.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 15) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 15) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 16); 1050 + 16 + 1 = 1067.
    ''' </summary>
    Private Sub PictureBoxField1067_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1067.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Rectangle is a value type, so building the three rectangles on every paint
                    ' allocates nothing lasting.
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 16) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 16) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 17); 1050 + 17 + 1 = 1068.
    ''' </summary>
    Private Sub PictureBoxField1068_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1068.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' The energy bar's x stays at 1 for any value, so it always grows rightward
                    ' from the left end of the track.
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 17) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 17) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 18); 1050 + 18 + 1 = 1069.
    ''' </summary>
    Private Sub PictureBoxField1069_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1069.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 18)
                ' With the flag on but a code outside this list, the handler ends without touching
                ' e.Graphics.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 18) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 18) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 19); 1050 + 19 + 1 = 1070.
    ''' </summary>
    Private Sub PictureBoxField1070_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1070.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 19) / 200 * (FieldSideLength - 2)), 3)
                    ' The ammo row starts four pixels above the bottom and is three tall, so its
                    ' last row is FieldSideLength - 2, keeping one free pixel at the bottom edge.
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 19) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 20); 1050 + 20 + 1 = 1071.
    ''' </summary>
    Private Sub PictureBoxField1071_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1071.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 20) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 20) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    ' The yellow fill shares no pixels with the other two, so its place in the
                    ' fill order does not change the result.
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 21); 1050 + 21 + 1 = 1072.
    ''' </summary>
    Private Sub PictureBoxField1072_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1072.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With FieldSideLength 2 the track width is 0, so no bars appear.
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 21) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 21) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (35, 22); 1050 + 22 + 1 = 1073.
    ''' </summary>
    Private Sub PictureBoxField1073_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1073.Paint
        If MiniUnitInfoOn Then
            ' The cell's state is read each time the box paints, so the bars follow FieldState
            ' without extra bookkeeping.
            Select Case FieldState(35, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 22) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 22) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints the bars for cell (35, 23), the last cell of row 35 drawn here; 1050 + 23 + 1 = 1074.
    ''' </summary>
    Private Sub PictureBoxField1074_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1074.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(35, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim Rectangle As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim Allowed As New Rectangle(1, FieldSideLength - 8, CInt(Energy(35, 23) / 200 * (FieldSideLength - 2)), 3)
                    Dim Ammoid As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(35, 23) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rectangle)
                    ' Together the two bars span rows FieldSideLength - 8 to FieldSideLength - 2,
                    ' the bottom seven rows above a one-pixel margin.
                    e.Graphics.FillRectangle(Brushes.Lime, Allowed)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammoid)
            End Select
        End If
    End Sub
End Class
