' Holds paint handlers that draw overlays on the game form's board tiles and its status panel,
' reading the shared FieldState, Energy and Ammo grids together with FieldSideLength, sf and the
' MiniUnitInfoOn flag. WinForms calls each handler when its control repaints, and the handler
' draws over what the control has already painted. Each PictureBoxFieldN handler is tied to one
' fixed grid cell, and the 1800m handler is tied to another. Nothing is kept between calls, so a
' change to the grids or to the flag shows up only on the next repaint of the affected control.
' The status panel handler draws a fixed row of gray frames whose size follows sf.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws a two-pixel-thick L-shaped corner mark in the bottom-right of its tile when cell (52,
    ''' 22) holds a base, in blue or red by team. Each pixel offset is taken from FieldSideLength,
    ''' so the mark stays in the corner at any tile size. If FieldSideLength were 20, the outer L
    ''' would run from (11, 18) to (18, 18) and from (18, 11) to (18, 18). The inner L would run
    ''' from (10, 17) to (17, 17) and from (17, 10) to (17, 17).
    ''' </summary>
    Public Sub PictureBoxField1800m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1800.Paint
        ' The list for each team includes the states where a unit stands on the base, so the base
        ' stays marked while it is occupied. Units off a base, and every state not listed, leave
        ' the tile unmarked.
        Select Case FieldState(52, 22)
            Case UnitState.BlueBase, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.BlueTransporterOnBase
                ' The outer pair lies on the row and column two pixels in from the bottom-right
                ' edge. Each line is seven pixels long and meets the other at the corner pixel.
                e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2, FieldSideLength - 2)
                e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 2, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2)
                ' The inner pair is moved one pixel up and left. It thickens the L to two pixels,
                ' so the mark stays visible over the tile image.
                e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3, FieldSideLength - 3)
                e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 3, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3)
            ' Same geometry as the blue case, so a change to one team's mark should be made to the
            ' other as well to keep them matching.
            Case UnitState.RedBase, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.RedTransporterOnBase
                e.Graphics.DrawLine(Pens.Red, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2, FieldSideLength - 2)
                e.Graphics.DrawLine(Pens.Red, FieldSideLength - 2, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2)
                e.Graphics.DrawLine(Pens.Red, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3, FieldSideLength - 3)
                e.Graphics.DrawLine(Pens.Red, FieldSideLength - 3, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3)
        End Select
    End Sub
    ''' <summary>
    ''' Outlines nine gray boxes in one row, each coordinate multiplied by the scale factor sf, so
    ''' the layout grows or shrinks with the panel. In unscaled units the boxes sit side by side
    ''' from x = 112 to x = 687 with two-unit gaps. Their widths run 25, 28, 121 and 57, then the
    ''' 97-wide middle box, then 57, 121, 28 and 25 as a mirror image. The middle box is centred at
    ''' 399.5. A width change on one side needs the matching change on the other to keep that
    ''' symmetry.
    ''' </summary>
    Private Sub PanelStatusScreen_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelStatusScreen.Paint
        Dim r1, r2, r3, r4, r5, r6, r7, r8, r9 As Rectangle
        ' r1 to r4 fill the left half from the outside in: r1 covers 112 to 137 and r4 ends at
        ' 349, two units before the middle box starts at 351.
        r1 = New Rectangle(112 * sf, 56 * sf, 25 * sf, 42 * sf)
        r2 = New Rectangle(139 * sf, 56 * sf, 28 * sf, 42 * sf)
        r3 = New Rectangle(169 * sf, 56 * sf, 121 * sf, 42 * sf)
        r4 = New Rectangle(292 * sf, 56 * sf, 57 * sf, 42 * sf)
        ' r5 to r8 mirror r1 to r4 across the centre, so r5 is the outermost right box and r8 sits
        ' next to the middle box at 450. This is why they are listed right to left.
        r5 = New Rectangle(662 * sf, 56 * sf, 25 * sf, 42 * sf)
        r6 = New Rectangle(632 * sf, 56 * sf, 28 * sf, 42 * sf)
        r7 = New Rectangle(509 * sf, 56 * sf, 121 * sf, 42 * sf)
        r8 = New Rectangle(450 * sf, 56 * sf, 57 * sf, 42 * sf)
        ' The middle box is 25 units tall, not 42, so it lines up with the tops of the other boxes
        ' but covers only their upper part.
        r9 = New Rectangle(351 * sf, 56 * sf, 97 * sf, 25 * sf)
        e.Graphics.DrawRectangle(Pens.Gray, r1)
        e.Graphics.DrawRectangle(Pens.Gray, r2)
        e.Graphics.DrawRectangle(Pens.Gray, r3)
        e.Graphics.DrawRectangle(Pens.Gray, r4)
        e.Graphics.DrawRectangle(Pens.Gray, r5)
        e.Graphics.DrawRectangle(Pens.Gray, r6)
        e.Graphics.DrawRectangle(Pens.Gray, r7)
        e.Graphics.DrawRectangle(Pens.Gray, r8)
        e.Graphics.DrawRectangle(Pens.Gray, r9)
    End Sub

    ''' <summary>
    ''' Draws the unit status bars for cell (0, 0) on the first board tile. The bars are a green
    ''' energy bar over a maroon track and a yellow ammo bar below it, both inset one pixel from the
    ''' tile's left and right edges. The full width FieldSideLength - 2 stands for 200 energy or 8
    ''' ammo. Values above those limits give bars longer than the track, so the bars match the track
    ''' only while energy is in 0 to 200 and ammo in 0 to 8.
    ''' </summary>
    Private Sub PictureBoxField1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1.Paint
        ' When the flag is off the handler draws nothing, and the tile shows only what the
        ' PictureBox painted itself.
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 0)
                ' This list is not the same as the corner mark's lists. It adds the units that
                ' stand off a base, and it leaves out the empty BlueBase and RedBase. Any other
                ' state draws no bars.
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    ' The track covers rows FieldSideLength - 8 to FieldSideLength - 6 and the
                    ' ammo bar covers rows FieldSideLength - 4 to FieldSideLength - 2, leaving one
                    ' blank row between them. For a 20-pixel tile these are rows 12 to 14 and 16
                    ' to 18.
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' VB's / divides in floating point, and the result is rounded to a whole pixel
                    ' when it becomes the Integer width. With FieldSideLength 20 and energy 100,
                    ' the width is 100 / 200 * 18 = 9 pixels. Energy 0 gives width 0, so no green
                    ' is drawn and the whole maroon track shows.
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 0) / 200 * (FieldSideLength - 2), 3)
                    ' Ammo has no background track, so an empty magazine draws nothing on that
                    ' row. With FieldSideLength 20 and ammo 3, 3 / 8 * 18 = 6.75 rounds to 7
                    ' pixels.
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 0) / 8 * (FieldSideLength - 2), 3)
                    ' The maroon track is filled before the green bar so the green covers it. What
                    ' stays maroon is the share of the 200 energy the unit lacks.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars as the first tile, for cell (0, 1). Box N reads cell (0, N - 1), and FieldState,
    ''' Energy and Ammo must all use that same index. Otherwise the bars would show one cell's
    ''' values under another cell's state check.
    ''' </summary>
    Private Sub PictureBoxField2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField2.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 1)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Rounding to Integer goes to the nearest value with ties to even. With
                    ' FieldSideLength 30, ammo 5 gives 17.5, which becomes 18, while ammo 3 gives
                    ' 10.5, which becomes 10.
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 1) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 1) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 2). If FieldSideLength were 30, the track would be 28 pixels wide, and
    ''' energy 50 would fill 50 / 200 * 28 = 7 of them.
    ''' </summary>
    Private Sub PictureBoxField3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField3.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 2)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 2) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 2) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 3). Only the twelve listed unit states draw bars, so an empty square or a
    ''' bare base on this cell leaves the tile plain even with the flag on.
    ''' </summary>
    Private Sub PictureBoxField4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField4.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 3)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 3) / 200 * (FieldSideLength - 2), 3)
                    ' Ammo 8 fills the full inset width. Ammo 4, with FieldSideLength 20, gives 4
                    ' / 8 * 18 = 9 pixels, half of it.
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 3) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 4). The handler reads the grids at paint time, so after this cell's energy
    ''' or ammo changes, the tile must repaint before the bars move.
    ''' </summary>
    Private Sub PictureBoxField5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField5.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 4)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 4) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 4) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 5). Transporters are in the list as well as attackers and defenders, so
    ''' they get an ammo bar too, drawn from the same Ammo grid.
    ''' </summary>
    Private Sub PictureBoxField6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField6.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 5)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 5) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 5) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 6). Energy 200 makes the green bar exactly as wide as the maroon track, so
    ''' no maroon remains visible.
    ''' </summary>
    Private Sub PictureBoxField7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField7.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 6)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 6) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 6) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 7). The bar rows are counted up from the tile's bottom edge, so the bars
    ''' stay at the bottom whatever size the tile is.
    ''' </summary>
    Private Sub PictureBoxField8_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField8.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 7)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 7) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 7) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 8). With FieldSideLength 20, energy 10 gives 10 / 200 * 18 = 0.9, which
    ''' rounds to a 1-pixel green sliver at the left end of the track.
    ''' </summary>
    Private Sub PictureBoxField9_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField9.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 8)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 8) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 8) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 9). A unit standing on its base uses one of the OnBase states, which are
    ''' also in the list, so its bars are drawn the same as off the base.
    ''' </summary>
    Private Sub PictureBoxField10_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField10.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 9)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 9) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 9) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 10). The maroon track is drawn at full width whenever a listed unit is
    ''' present, even at full energy, where the green bar then covers it.
    ''' </summary>
    Private Sub PictureBoxField11_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField11.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 10)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 10) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 10) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 11). The three fills are drawn in order maroon, lime, yellow, and only
    ''' maroon and lime overlap. So the ammo fill can move in the order without changing the
    ''' picture, but the maroon fill must come before the lime one.
    ''' </summary>
    Private Sub PictureBoxField12_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField12.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 11)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 11) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 11) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 12). With FieldSideLength 24, the inset width is 22. Ammo 2 gives 2 / 8 *
    ''' 22 = 5.5, which rounds to 6 (ties go to even).
    ''' </summary>
    Private Sub PictureBoxField13_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField13.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 12)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 12) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 12) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 13). Each bar is 3 pixels tall whatever the tile size, so on a very small
    ''' tile the two bars and the blank row between them fill most of its height.
    ''' </summary>
    Private Sub PictureBoxField14_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField14.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 13)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 13) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 13) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 14). The rectangles are built fresh on each paint and nothing is cached,
    ''' so a change to FieldSideLength takes effect on the next repaint.
    ''' </summary>
    Private Sub PictureBoxField15_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField15.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 14)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 14) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 14) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 15). With FieldSideLength 30, energy 150 gives 150 / 200 * 28 = 21 green
    ''' pixels out of 28.
    ''' </summary>
    Private Sub PictureBoxField16_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField16.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 15)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 15) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 15) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 16). Any state outside the listed twelve, red or blue, leaves this tile
    ''' plain, so a new unit state must be added to this list to get bars.
    ''' </summary>
    Private Sub PictureBoxField17_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField17.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 16)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 16) / 200 * (FieldSideLength - 2), 3)
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 16) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (0, 17), the last of the first-row tiles handled here. Its layout, limits and
    ''' rounding are the same as for the first tile.
    ''' </summary>
    Private Sub PictureBoxField18_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField18.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(0, 17)
                Case UnitState.BlueAttacker, UnitState.BlueDefender, UnitState.BlueAttackerOnBase, UnitState.BlueDefenderOnBase, UnitState.RedAttacker, UnitState.RedDefender, UnitState.RedAttackerOnBase, UnitState.RedDefenderOnBase, UnitState.BlueTransporter, UnitState.BlueTransporterOnBase, UnitState.RedTransporter, UnitState.RedTransporterOnBase
                    Dim rectangleMaxEnergy, rectangleEnergy As Rectangle
                    Dim rectangleAmmo As Rectangle
                    rectangleMaxEnergy = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    rectangleEnergy = New Rectangle(1, FieldSideLength - 8, Energy(0, 17) / 200 * (FieldSideLength - 2), 3)
                    ' With FieldSideLength 20, ammo 1 gives 1 / 8 * 18 = 2.25, which rounds to a
                    ' 2-pixel yellow bar.
                    rectangleAmmo = New Rectangle(1, FieldSideLength - 4, Ammo(0, 17) / 8 * (FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

End Class
