' Draws small status bars over one row of map-cell picture boxes. Each Paint handler serves one
' PictureBoxField control and reads cell (40, n) of the shared script arrays, where n is the
' control's last two digits minus one: 1207 reads column 6 and 1228 reads column 27. When
' script.MiniUnitInfoOn is set and the cell's FieldState is one of twelve listed codes, the
' handler overlays three fills: a maroon strip, a lime energy bar scaled against 200 and a yellow
' ammo bar scaled against 8, all sized from script.FieldSideLength. The handlers keep no state of
' their own and read script only while painting, so changed values appear after the control
' repaints.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints the overlay for cell (40, 6). A PictureBox raises Paint after drawing its own image,
    ''' so these fills land on top of the cell picture.
    ''' </summary>
    Private Sub PictureBoxField1207_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1207.Paint
        ' When the option is off the handler does nothing, and the cell shows only its image.
        If script.MiniUnitInfoOn = True Then
            ' Only the listed FieldState codes get bars. Any other code, such as 0, 3, 6, 9 or 12
            ' through 15, falls through the Select and draws nothing.
            Select Case script.FieldState(40, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The strip starts at x = 1 and is FieldSideLength - 2 wide, which leaves a
                    ' one-pixel margin on each side. With a side of 32 it covers x 1 to 30 on rows
                    ' 24 to 26.
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Visual Basic's / is floating-point division, so the ratio is not truncated
                    ' before scaling. Energy 100 on a 30-pixel track gives 100 / 200 * 30 = 15
                    ' pixels, not 0.
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo is scaled against a full value of 8, on a row four pixels above the
                    ' bottom edge. On a 30-pixel track, 3 ammo gives 11.25, which CInt turns into
                    ' 11.
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The strip is filled before the lime bar, which shares its row and left edge,
                    ' so the lime covers the strip's left part and the remaining maroon shows the
                    ' missing energy.
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 7), using the same layout and scales as the other handlers.
    ''' </summary>
    Private Sub PictureBoxField1208_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1208.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' CInt rounds halves to the even integer. Energy 50 on a 30-pixel track gives
                    ' 7.5, which becomes 8, while 30 energy gives 4.5, which becomes 4.
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 1 on a 30-pixel track gives 3.75, which rounds to 4. Each ammo point
                    ' adds about 3.75 pixels at that size.
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 8).
    ''' </summary>
    Private Sub PictureBoxField1209_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1209.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The strip is 3 pixels high and starts 8 pixels above the bottom, so it
                    ' covers rows side-8 to side-6. Row side-5 stays free as a gap above the ammo
                    ' row.
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammo rectangle has no backing fill of its own. Pixels to the right of
                    ' the yellow bar show the cell image.
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 9).
    ''' </summary>
    Private Sub PictureBoxField1210_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1210.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 9)
                ' The accepted codes are not contiguous: runs 1-2, 4-5, 7-8 and 10-11 skip every
                ' third value, and 16 to 19 form one block.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Zero energy gives a zero-width rectangle, so the whole strip stays maroon.
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 10).
    ''' </summary>
    Private Sub PictureBoxField1211_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1211.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is not clamped before scaling. Energy 300 on a 30-pixel track gives
                    ' 45 pixels, which extends past the right end of the maroon strip.
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo is not clamped either. A value of 16 doubles the full-track width.
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 10) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 11).
    ''' </summary>
    Private Sub PictureBoxField1212_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1212.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' All sizes come from FieldSideLength, so the bars follow the cell size. With
                    ' a side of 20 the track is 18 pixels, on rows 12 to 14.
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 20, energy 200 fills all 18 pixels and energy 150 gives 13.5,
                    ' which rounds to the even value 14.
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a side of 20, ammo 8 fills all 18 pixels and ammo 5 gives 11.25, which
                    ' becomes 11.
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 11) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 12).
    ''' </summary>
    Private Sub PictureBoxField1213_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1213.Paint
        If script.MiniUnitInfoOn = True Then
            ' FieldState, Energy and Ammo are all indexed as (40, 12) for this control, so all
            ' three arrays must cover that cell.
            Select Case script.FieldState(40, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 12) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 12) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 13).
    ''' </summary>
    Private Sub PictureBoxField1214_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1214.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The strip's right edge sits at x = side - 2. With a side of 40 the track
                    ' runs from x 1 to 38, and column side - 1 stays free.
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 13) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 13) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Brushes.Maroon and the other stock brushes are shared system objects, so the
                    ' handler does not dispose them.
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 14).
    ''' </summary>
    Private Sub PictureBoxField1215_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1215.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 14) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a side of 40 the ammo row spans rows 36 to 38, and row 39 at the bottom
                    ' edge is left uncovered. Ammo 6 then gives 6 / 8 * 38 = 28.5, which rounds to
                    ' 28.
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 14) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 15).
    ''' </summary>
    Private Sub PictureBoxField1216_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1216.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 40, energy 120 gives 120 / 200 * 38 = 22.8, which rounds to
                    ' 23 pixels of lime over the 38-pixel strip.
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 15) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 15) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 16).
    ''' </summary>
    Private Sub PictureBoxField1217_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1217.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 16)
                ' Code 16 begins a block that runs to 19, so codes 16, 17, 18 and 19 all get bars.
                ' Codes 12 through 15 just before it do not.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 16) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 17).
    ''' </summary>
    Private Sub PictureBoxField1218_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1218.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Each call builds new Rectangle values. Rectangle is a structure, so this
                    ' allocates nothing on the heap per repaint.
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 17) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Fill order matters only on the energy row. Drawing the yellow bar at any
                    ' point in the sequence gives the same result, because no other fill shares
                    ' its row.
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 18).
    ''' </summary>
    Private Sub PictureBoxField1219_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1219.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The rounded width can be 0 for small values. On a 30-pixel track, energy 3
                    ' gives 0.45, which CInt turns into 0, so no lime shows.
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 18) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 19).
    ''' </summary>
    Private Sub PictureBoxField1220_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1220.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 19 is read for control 1220. The one-step offset between the control number
            ' and the column holds for every handler here.
            Select Case script.FieldState(40, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 19) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 20).
    ''' </summary>
    Private Sub PictureBoxField1221_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1221.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' A fractional Energy value works the same way: 99.9 on a 30-pixel track gives
                    ' 14.985, which rounds to 15.
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 21).
    ''' </summary>
    Private Sub PictureBoxField1222_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1222.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' A FieldSideLength of 2 or less makes the track width zero or negative, so in
                    ' that case the overlay is not laid out as shown for larger cells.
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 22).
    ''' </summary>
    Private Sub PictureBoxField1223_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1223.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 2 gives a quarter of the track. On a 30-pixel track that is 7.5 pixels,
                    ' which rounds to 8.
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 23).
    ''' </summary>
    Private Sub PictureBoxField1224_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1224.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 23)
                ' Setting the option on or off does not redraw anything by itself. The bars appear
                ' or vanish only when this control next raises Paint.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 24).
    ''' </summary>
    Private Sub PictureBoxField1225_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1225.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 180 on a 30-pixel track gives exactly 27 pixels, leaving 3 maroon
                    ' pixels visible at the right.
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 25).
    ''' </summary>
    Private Sub PictureBoxField1226_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1226.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 7 on a 30-pixel track gives 26.25 pixels, which rounds to 26.
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 26).
    ''' </summary>
    Private Sub PictureBoxField1227_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1227.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Each fill uses the Graphics object from the event arguments, which is valid
                    ' only during this call and must not be stored.
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the overlay for cell (40, 27), the last column handled in this part of the class.
    ''' </summary>
    Private Sub PictureBoxField1228_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1228.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(40, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim barBackground As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 on a 30-pixel track gives 1.5, which rounds to the even value 2.
                    Dim barEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 8 gives exactly the full track width, so on a 30-pixel track the yellow
                    ' bar runs from x 1 to 30.
                    Dim barAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, barBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, barEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, barAmmo)
            End Select
        End If
    End Sub

End Class
