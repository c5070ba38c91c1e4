' Draws small energy and ammunition bars on top of a block of grid cells when the mini unit info
' flag is on. Each cell is shown by its own picture box. Every Paint handler reads only shared
' values on script: the flag, FieldState, Energy and Ammo at one hard-coded index pair, and
' FieldSideLength for the bar geometry. The boxes here, 1251 to 1272, cover row 41 from index 20
' to 29 and row 42 from index 0 to 11. Nothing here writes that state, so the values must be set
' before a box is invalidated, and each repaint builds the bars again from scratch.
Imports System.Math

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler is wired to one picture box and reads one fixed cell. Box number N maps to
    ''' index pair ((N - 1) \ 30, (N - 1) Mod 30), so box 1251 reads (1250 \ 30, 1250 Mod 30) = (41,
    ''' 20). Renumbering or moving a box means changing the pair in all three lookups of its
    ''' handler.
    ''' </summary>
    Private Sub PictureBoxField1251_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1251.Paint
        ' The flag is read at paint time, so switching it changes a cell only when that box is
        ' next repainted. Drawing happens in the Paint event, after the PictureBox has drawn its
        ' own image, so the bars sit on top of the cell picture. Coordinates are relative to the
        ' box, not the form.
        If script.MiniUnitInfoOn = True Then
            ' FieldState, Energy and Ammo are all read with the same index pair. If one lookup
            ' drifts to a different pair, the bars would show another cell's values, or draw for a
            ' cell without a matching state.
            Select Case script.FieldState(41, 20)
                ' Only these state values get bars. Every other value, including 0, 3, 6, 9 and 12
                ' to 15, draws nothing. A state value that should show bars must be added to this
                ' list in every handler, or its cell stays bare.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The strip is inset one pixel from the left and right edges (x = 1, width
                    ' side - 2). Rows side - 8 to side - 6 hold energy, row side - 5 is a gap, and
                    ' rows side - 4 to side - 2 hold ammunition, so the bottom pixel row stays
                    ' clear. A FieldSideLength below 8 would push the energy row above the top of
                    ' the box.
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' In Visual Basic "/" yields a Double, so the ratio is not cut to zero before
                    ' it is scaled. Energy 200 fills the full background width. With
                    ' FieldSideLength 32 the width is 30, and energy 100 gives 100 / 200 * 30 = 15
                    ' pixels. CInt rounds to the nearest integer, and halves go to the even one.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition is scaled so that 8 fills the width. With width 30, ammo 3 gives
                    ' 3 / 8 * 30 = 11.25, which CInt rounds to 11. Ammo 0 gives a zero-width
                    ' rectangle, so nothing is drawn.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The background must be filled before the bars. Drawn after them, it would
                    ' cover the energy bar completely, because both share the same top and height.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    ' The lime bar starts at the same x and y as the maroon background, so the
                    ' maroon still showing to its right is the missing share of 200. Energy 50 at
                    ' width 30 gives 7.5, which CInt rounds to 8, leaving 22 maroon pixels.
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    ' Brushes.Maroon, Lime and Yellow are shared system brushes, so they are used
                    ' directly and not disposed here.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                ' Cells whose state is not listed keep only the image the PictureBox already drew,
                ' so no stale bar is left over from an earlier unit.
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' 1252 - 1 = 1251 = 41 * 30 + 21, so this box reads index pair (41, 21). The sender argument
    ''' is ignored, and the pair is fixed in the code instead of being taken from the box.
    ''' </summary>
    Private Sub PictureBoxField1252_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1252.Paint
        ' When the flag is off, the method ends without touching e.Graphics, so the box shows only
        ' the image the PictureBox drew.
        If script.MiniUnitInfoOn = True Then
            ' Select Case evaluates FieldState(41, 21) once, and the first matching Case runs. No
            ' value is listed twice, so the order of the listed values does not change the result.
            Select Case script.FieldState(41, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With FieldSideLength 16 this background sits at x 1, y 8, and is 14 wide and
                    ' 3 high, covering pixel rows 8 to 10.
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The lime bar stays inside the maroon strip only while energy lies between 0
                    ' and 200. Energy 240 at width 30 gives 36 pixels, six more than the strip.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo has no background strip of its own. At ammo 4 and width 30 the yellow
                    ' covers 15 pixels, and the rest of that row shows the cell image.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' 1253 - 1 = 1252 = 41 * 30 + 22, giving the pair (41, 22) that all three lookups below use.
    ''' </summary>
    Private Sub PictureBoxField1253_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1253.Paint
        If script.MiniUnitInfoOn = True Then
            ' A cell whose state is not in the list draws nothing, even if Energy(41, 22) and
            ' Ammo(41, 22) hold nonzero values, because the bars depend only on the state.
            Select Case script.FieldState(41, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 24 the width is 22. Energy 150 gives 150 / 200 * 22 =
                    ' 16.5, which CInt rounds to the even neighbour 16.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 1 at width 22 gives 22 / 8 = 2.75, which rounds to 3 pixels.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Maps to (41, 23), because 1253 = 41 * 30 + 23.
    ''' </summary>
    Private Sub PictureBoxField1254_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1254.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(41, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The background width depends only on FieldSideLength, so every cell that
                    ' shows bars gets an identical maroon strip whatever its energy.
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 1 at width 30 gives 0.15, which rounds to 0. A very low energy can
                    ' therefore show no lime at all while the maroon strip still appears.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 7 at width 30 gives 26.25, which rounds to 26.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' The pair (41, 24) follows from 1254 = 41 * 30 + 24.
    ''' </summary>
    Private Sub PictureBoxField1255_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1255.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(41, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With FieldSideLength 40 the strip is 38 wide and sits on pixel rows 32 to 34
                    ' of the box.
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 100 at FieldSideLength 40 gives 100 / 200 * 38 = 19 pixels, exactly
                    ' half the strip.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 2 at FieldSideLength 40 gives 2 / 8 * 38 = 9.5, which CInt rounds to
                    ' the even 10.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' 1255 = 41 * 30 + 25 gives (41, 25).
    ''' </summary>
    Private Sub PictureBoxField1256_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1256.Paint
        If script.MiniUnitInfoOn = True Then
            ' The list takes the pairs 1 and 2, 4 and 5, 7 and 8, 10 and 11, then the run 16 to
            ' 19. A state outside it, such as 20, draws nothing.
            Select Case script.FieldState(41, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The three rectangles are structures built fresh on each paint, so no bar
                    ' size is kept from one repaint to the next.
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    ' e.Graphics belongs to this paint event. The handler only fills on it and
                    ' does not keep or dispose it.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (41, 26), since 1256 = 41 * 30 + 26.
    ''' </summary>
    Private Sub PictureBoxField1257_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1257.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(41, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 199 at width 30 gives 29.85, which rounds to 30, so a cell one short
                    ' of full draws a full lime bar.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammo width does not depend on energy, so a cell with energy 0 can still
                    ' show a full yellow bar.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (41, 27), since 1257 = 41 * 30 + 27.
    ''' </summary>
    Private Sub PictureBoxField1258_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1258.Paint
        If script.MiniUnitInfoOn = True Then
            ' The first index stays 41 for boxes 1251 through 1260, while the second index goes up
            ' by one per box.
            Select Case script.FieldState(41, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At FieldSideLength 8 the strip starts at y 0 and is 6 wide, so energy 100
                    ' gives 3 pixels.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    ' At FieldSideLength 8 the ammo bar sits at y 4, and ammo 4 gives 4 / 8 * 6 =
                    ' 3 pixels.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (41, 28), since 1258 = 41 * 30 + 28.
    ''' </summary>
    Private Sub PictureBoxField1259_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1259.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(41, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 25 at width 30 gives 3.75, which rounds to 4.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 6 at width 30 gives 22.5, which CInt rounds to the even 22, not 23.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' This is the last box of row 41: 1259 = 41 * 30 + 29, the highest second index this mapping
    ''' can produce.
    ''' </summary>
    Private Sub PictureBoxField1260_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1260.Paint
        If script.MiniUnitInfoOn = True Then
            ' The same state list as every other handler applies here, so bars at the row end look
            ' the same as anywhere else.
            Select Case script.FieldState(41, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Index 29 is the last in row 41, so box 1261 wraps to (42, 0), since 1260 = 42 * 30 exactly.
    ''' </summary>
    Private Sub PictureBoxField1261_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1261.Paint
        If script.MiniUnitInfoOn = True Then
            ' From here the first index is 42 and the second restarts at 0. Box 1261 reads (42,
            ' 0), while box 1231 would read (41, 0) with the same second index.
            Select Case script.FieldState(42, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 175 at width 30 gives 26.25, which rounds to 26.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 3 at FieldSideLength 24 gives 3 / 8 * 22 = 8.25, which rounds to 8.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (42, 1), since 1261 = 42 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField1262_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1262.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(42, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 60 at width 30 gives 9 pixels, with no fraction left to round.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (42, 2), since 1262 = 42 * 30 + 2.
    ''' </summary>
    Private Sub PictureBoxField1263_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1263.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(42, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The strip is sized from FieldSideLength, not from the box's own Width or
                    ' Height. A box of another size still gets bars placed by FieldSideLength.
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 at width 30 gives 1.5, which CInt rounds to the even 2.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (42, 3), since 1263 = 42 * 30 + 3.
    ''' </summary>
    Private Sub PictureBoxField1264_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1264.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(42, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 1 at width 30 gives 3.75, which rounds to 4, so even a single round
                    ' shows a visible yellow bar.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (42, 4), since 1264 = 42 * 30 + 4.
    ''' </summary>
    Private Sub PictureBoxField1265_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1265.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(42, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives width 0, so only the maroon strip shows in the energy rows.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    ' The yellow fill comes last, but its order against the lime bar does not
                    ' matter, because their pixel rows never overlap.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (42, 5), since 1265 = 42 * 30 + 5.
    ''' </summary>
    Private Sub PictureBoxField1266_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1266.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(42, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 120 at FieldSideLength 24 gives 120 / 200 * 22 = 13.2, which rounds
                    ' to 13.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (42, 6), since 1266 = 42 * 30 + 6.
    ''' </summary>
    Private Sub PictureBoxField1267_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1267.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(42, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 5 at width 30 gives 18.75, which rounds to 19.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (42, 7), since 1267 = 42 * 30 + 7.
    ''' </summary>
    Private Sub PictureBoxField1268_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1268.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(42, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 90 at FieldSideLength 40 gives 90 / 200 * 38 = 17.1, which rounds to
                    ' 17.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (42, 8), since 1268 = 42 * 30 + 8.
    ''' </summary>
    Private Sub PictureBoxField1269_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1269.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(42, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 6 at FieldSideLength 40 gives 6 / 8 * 38 = 28.5, which CInt rounds to
                    ' the even 28.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (42, 9), since 1269 = 42 * 30 + 9.
    ''' </summary>
    Private Sub PictureBoxField1270_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1270.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(42, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 30 at width 30 gives 4.5, which CInt rounds to the even 4, so it
                    ' draws one pixel less than energy 31 does.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' (42, 10), since 1270 = 42 * 30 + 10.
    ''' </summary>
    Private Sub PictureBoxField1271_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1271.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(42, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 2 at width 30 gives 7.5, which CInt rounds to the even 8.
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 10) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1272 is the last handler here and maps to (1271 \ 30, 1271 Mod 30) = (42, 11).
    ''' </summary>
    Private Sub PictureBoxField1272_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1272.Paint
        If script.MiniUnitInfoOn = True Then
            ' A box after this one would follow the same mapping and read (42, 12), because 1272 =
            ' 42 * 30 + 12.
            Select Case script.FieldState(42, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleBand1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 200 at FieldSideLength 24 gives 22 pixels, the full strip width, so
                    ' no maroon remains visible.
                    Dim LevelBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(42, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBand1 As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(42, 11) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleBand1)
                    e.Graphics.FillRectangle(Brushes.Lime, LevelBand1)
                    ' Its three pixel rows end one row above the bottom edge, so the cell image's
                    ' last row is never painted over.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBand1)
                Case Else
                    'do nothing
            End Select
        End If
    End Sub

End Class
