' Draws two thin status bars, one for Energy and one for Ammo, along the bottom edge of single
' field cells while MiniUnitInfoOn is set. Each handler is bound through its Handles clause to one
' PictureBox and reads a fixed row and column of the shared FieldState, Energy and Ammo arrays.
' Across these handlers, box N reads the cell whose row*30+column equals N-1, so box 180 reads (5,
' 29) and box 181 wraps to (6, 0). Only twelve FieldState values produce bars, and any other value
' leaves the cell as the control painted it. Bar geometry depends only on the shared
' FieldSideLength, with Energy scaled against 200 and Ammo against 8.
Partial Public Class FormGame
    
    ''' <summary>
    ''' Reads only shared state and hard-codes cell (5, 22), so sender is never used to find the
    ''' cell; changing the grid layout means editing the indices in every handler of this kind.
    ''' </summary>
    Private Sub PictureBoxField173_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField173.Paint
        ' The flag is read only while painting, so switching it changes the display only once this
        ' box repaints.
        If MiniUnitInfoOn Then
            Select Case FieldState(5, 22)
                ' With no Case Else, every FieldState value outside this list, including 0, draws
                ' nothing.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The maroon track sits 8 pixels above the bottom edge, is inset 1 pixel at
                    ' each side and is 3 pixels tall; with FieldSideLength 40 it covers x 1..38
                    ' and y 32..34. FieldSideLength must be at least 8 to keep y non-negative.
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy is scaled against 200: with FieldSideLength 40 the full width is 38,
                    ' so Energy 100 gives 100/200*38 = 19 pixels, half the track.
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(5, 22) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo uses a scale of 8 and starts 4 pixels above the bottom, which leaves
                    ' one blank row between the bars; with FieldSideLength 40 and Ammo 3, 3/8*38 =
                    ' 14.25 rounds to 14.
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(5, 22) / 8 * (FieldSideLength - 2)), 3)
                    ' The maroon track is filled first so the lime fill covers its left part;
                    ' filling it afterwards would hide the energy level.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles only wires this method if PictureBoxField174 is declared WithEvents; the bars land
    ''' on top of whatever the PictureBox has already drawn for itself.
    ''' </summary>
    Private Sub PictureBoxField174_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField174.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(5, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' VB's / operator does not truncate integer operands, so small energy still
                    ' yields a fraction before CInt rounds it; with width 38, Energy 1 gives 0.19,
                    ' which rounds to 0, so no lime shows.
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(5, 23) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(5, 23) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    ' Ammo has no background track, so an Ammo of 0 leaves this row completely
                    ' empty instead of showing an empty bar.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (5, 24); the two bar rows together span y from FieldSideLength-8 to FieldSideLength-2,
    ''' leaving the bottom pixel row of the box untouched.
    ''' </summary>
    Private Sub PictureBoxField175_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField175.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(5, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' CInt rounds halves to the even integer: with FieldSideLength 22 the width is
                    ' 20, so Energy 25 gives 2.5 and a 2-pixel bar, while Energy 75 gives 7.5 and
                    ' an 8-pixel bar.
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(5, 24) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(5, 24) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (5, 25). All rectangles are rebuilt from current values on every paint, so nothing is
    ''' cached and a changed Energy or Ammo appears on the next repaint.
    ''' </summary>
    Private Sub PictureBoxField176_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField176.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(5, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The track width does not depend on Energy, so it always marks the full scale
                    ' of 200 behind the lime bar.
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(5, 25) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 22 the usable width is 20, so Ammo 3 gives 3/8*20 =
                    ' 7.5, which rounds to 8; Ammo 8 fills all 20 pixels.
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(5, 25) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (5, 26).
    ''' </summary>
    Private Sub PictureBoxField177_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField177.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(5, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' At Energy 200 the lime bar equals the track width; no clamping is applied
                    ' here, so the width is exactly the scaled value.
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(5, 26) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(5, 26) / 8 * (FieldSideLength - 2)), 3)
                    ' Brushes.Maroon, Lime and Yellow are shared framework brushes, so they are
                    ' used directly and not disposed.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (5, 27). The Graphics in e is tied to this box, so drawing is clipped to it and a bar
    ''' wider than the box cannot reach neighbouring cells.
    ''' </summary>
    Private Sub PictureBoxField178_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField178.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(5, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(5, 27) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 30 the width is 28 and the bar starts at y 26; Ammo 2
                    ' gives 2/8*28 = 7 pixels and Ammo 4 gives 14.
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(5, 27) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (5, 28). When MiniUnitInfoOn is False the handler draws nothing, leaving the box
    ''' exactly as the control painted it.
    ''' </summary>
    Private Sub PictureBoxField179_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField179.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(5, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 50 the track is 48 wide, and Energy 150 gives
                    ' 150/200*48 = 36 pixels at y 42..44.
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(5, 28) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(5, 28) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (5, 29) is the last column of row 5 reached by these handlers; the next box, 181, moves
    ''' to row 6, column 0.
    ''' </summary>
    Private Sub PictureBoxField180_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField180.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(5, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(5, 29) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 50 the ammo bar covers y 46..48, just below the
                    ' one-pixel gap at y 45.
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(5, 29) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' First handler here for row 6: box 181 maps to (6, 0) because 181-1 = 180 = 6*30+0.
    ''' </summary>
    Private Sub PictureBoxField181_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField181.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Only Rectangle structures are created, so there is nothing to dispose when
                    ' the case ends.
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 0) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 0) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 1). The FieldState, Energy and Ammo reads all use the same indices, which must stay
    ''' in step when editing a handler, or the bars would show another cell's values.
    ''' </summary>
    Private Sub PictureBoxField182_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField182.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 1) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 1) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 2).
    ''' </summary>
    Private Sub PictureBoxField183_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField183.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 2)
                ' Codes 0, 3, 6, 9, 12 to 15, and any value below 1 or above 19 fall outside this
                ' list, so such cells never show bars even if Energy or Ammo hold values.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 2) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 2) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 3).
    ''' </summary>
    Private Sub PictureBoxField184_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField184.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 10 with FieldSideLength 40 gives 10/200*38 = 1.9, which rounds to 2,
                    ' so small non-zero energy shows about 2 pixels of lime.
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 3) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 3) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 4).
    ''' </summary>
    Private Sub PictureBoxField185_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField185.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The x offset of 1 and width FieldSideLength-2 leave a one-pixel margin on
                    ' each side; with FieldSideLength 24 the track runs from x 1 to x 22.
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 4) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 4) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 5).
    ''' </summary>
    Private Sub PictureBoxField186_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField186.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 5) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo 1 with FieldSideLength 34 gives 1/8*32 = 4 pixels, so each ammo unit
                    ' adds one eighth of the usable width.
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 5) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 6).
    ''' </summary>
    Private Sub PictureBoxField187_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField187.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 6) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 6) / 8 * (FieldSideLength - 2)), 3)
                    ' The ammo rectangle overlaps neither the track nor the energy fill, so its
                    ' place in the drawing order does not change the result.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 7).
    ''' </summary>
    Private Sub PictureBoxField188_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField188.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 0 gives width 0, so the lime fill draws nothing and only the maroon
                    ' track remains visible.
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 7) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 7) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 8). Each repaint, such as one after another window uncovers the box, recomputes the
    ''' bars from the arrays as they stand at that moment.
    ''' </summary>
    Private Sub PictureBoxField189_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField189.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 8) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 8) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 9).
    ''' </summary>
    Private Sub PictureBoxField190_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField190.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 9) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo 5 with FieldSideLength 20 gives 5/8*18 = 11.25, which rounds to 11
                    ' pixels.
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 9) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 10).
    ''' </summary>
    Private Sub PictureBoxField191_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField191.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The track's height and offsets are fixed pixel counts while its width
                    ' scales, so a larger FieldSideLength makes the bars longer but not thicker.
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 10) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 10) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 11).
    ''' </summary>
    Private Sub PictureBoxField192_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField192.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 199 with width 38 gives 37.81, which rounds to 38, so values close to
                    ' the maximum can look full.
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 11) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 11) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 12).
    ''' </summary>
    Private Sub PictureBoxField193_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField193.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 12) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo 7 with width 38 gives 7/8*38 = 33.25, which rounds to 33 pixels.
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 12) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (6, 13). Reading (6, 13), and (5, 29) earlier, requires the shared arrays to extend to
    ''' at least those indices; otherwise the read throws during painting.
    ''' </summary>
    Private Sub PictureBoxField194_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField194.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(6, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMeter As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyValue As Rectangle = New Rectangle(1, FieldSideLength - 8, CInt(Energy(6, 13) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoValue As Rectangle = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(6, 13) / 8 * (FieldSideLength - 2)), 3)
                    ' The maroon track is painted even when Energy is full, where the lime fill
                    ' then covers it completely.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMeter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoValue)
            End Select
        End If
    End Sub

End Class
