' Draws small energy and ammo bars over board cells when the mini unit info option is on, with one
' Paint handler per cell PictureBox covering row 30, columns 20 to 29, and row 31, columns 0 to
' 11. Each handler reads shared state from script at paint time: the option flag, the cell's
' FieldState, its Energy and Ammo, and FieldSideLength for the bar geometry. The handlers only
' read that state, keep none of their own and never call each other, so the order in which
' WinForms paints the boxes does not change what any one box shows. The twenty-two handlers share
' one body and differ only in the control named in Handles and the index pair they read.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paint handler for the cell at row 30, column 20. Control numbers follow row * 30 + column +
    ''' 1 (30 * 30 + 20 + 1 = 921), so each row holds 30 cells. It draws on top of the cell picture,
    ''' which the PictureBox paints before it raises Paint. Nothing drawn here persists, so new
    ''' Energy or Ammo values appear only on the next repaint of this box.
    ''' </summary>
    Private Sub PictureBoxField921_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField921.Paint
        ' With the option off, the handler draws nothing and the cell shows only its image.
        If script.MiniUnitInfoOn Then
                ' FieldState, Energy and Ammo must all use the same index pair, or the bars show
                ' another cell's values. Each copy of this handler differs only in that pair.
                Select Case script.FieldState(30, 20)
                    ' Only these unit and tower types get bars. Any other value, including an
                    ' empty cell, matches no case and draws nothing.
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        ' The maroon strip runs from x 1 to side - 2, leaving one pixel at each
                        ' edge. It covers only the energy row (y side - 8 to side - 6). With side
                        ' 32 that is y 24 to 26; y 27 is a gap, the ammo row is y 28 to 30, and y
                        ' 31 stays clear. Sides below 8 push the bars above the top edge.
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' The width scales Energy against 200 over side - 2 pixels. VB "/" divides
                        ' in floating point, so this does not truncate; "\" would give 0 for any
                        ' Energy below 200. Example: Energy 100, side 32 gives 100 / 200 * 30 = 15
                        ' pixels. Values above 200 draw wider than the maroon strip.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 20) / 200 * (script.FieldSideLength - 2)), 3)
                        ' The width scales Ammo against 8 on its own row, 4 pixels from the
                        ' bottom. CInt rounds halves to even. Example: Ammo 3, side 32 gives 3 / 8
                        ' * 30 = 11.25, so 11 pixels. Ammo 1, side 22 gives 2.5, so 2. There is no
                        ' maroon backing under this row, so the cell image shows beside a short
                        ' ammo bar.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 20) / 8 * (script.FieldSideLength - 2)), 3)
                        ' The base must be filled before the lime bar. Swapping the order would
                        ' paint maroon over the energy level.
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        ' The lime bar lies over the same rows as the base, so the uncovered
                        ' maroon shows the missing energy.
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        ' This is drawn last, but it shares no pixels with the other two
                        ' rectangles, so its place in the order does not matter.
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (30, 21), drawn the same way as PictureBoxField921_Paint. The three lookups below must
    ''' keep this pair.
    ''' </summary>
    Private Sub PictureBoxField922_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField922.Paint
        ' MiniUnitInfoOn is read again at every paint and never cached, so toggling it changes
        ' what this box shows the next time the box is painted.
        If script.MiniUnitInfoOn Then
                ' The pair (30, 21) matches control 922 because 30 * 30 + 21 + 1 = 922. Reading
                ' (30, 20) here by mistake would repeat the left-hand neighbour's bars in this
                ' box.
                Select Case script.FieldState(30, 21)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Example: Energy 200 with side 32 gives 200 / 200 * 30 = 30 pixels,
                        ' exactly the maroon width, so a unit at 200 shows no maroon at all.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 21) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 8 with side 32 gives 8 / 8 * 30 = 30 pixels, the whole row. Ammo 0
                        ' gives a zero-width rectangle, so no yellow is drawn.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 21) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (30, 22). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField923_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField923.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(30, 22)
                    ' The list holds twelve values: attacker, defender and transporter, each in
                    ' blue and red, each plain and on a base. Blue and red units get identical
                    ' bars, so the bars alone do not show the team.
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        ' With side 24 the strip is 22 pixels wide and covers y 16 to 18; the ammo
                        ' row below it covers y 20 to 22, and y 23 stays clear.
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Example: Energy 50 with side 32 gives 7.5, which CInt rounds to the even
                        ' 8, while Energy 150 gives 22.5, which rounds down to the even 22.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 22) / 200 * (script.FieldSideLength - 2)), 3)
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 22) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (30, 23). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField924_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField924.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(30, 23)
                    ' A value added to UnitTypeEnum gets no bars until it is added to this list,
                    ' and the same list is repeated in every handler, so each copy needs the same
                    ' edit.
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Small values can vanish: Energy 3 with side 32 gives 0.45, which rounds
                        ' to 0, so that unit shows only maroon. Energy 5 gives 0.75 and a 1-pixel
                        ' bar.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 23) / 200 * (script.FieldSideLength - 2)), 3)
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 23) / 8 * (script.FieldSideLength - 2)), 3)
                        ' Brushes.Maroon, Lime and Yellow are shared system brushes, so they are
                        ' used directly and must not be disposed here.
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (30, 24). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField925_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField925.Paint
        ' With the option off, none of the lookups below run, so FieldState, Energy and Ammo are
        ' not read at all for this cell.
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(30, 24)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Example with side 16: the strip is 14 pixels wide at y 8 to 10, and
                        ' Energy 100 gives 100 / 200 * 14 = 7 pixels, half the strip.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 24) / 200 * (script.FieldSideLength - 2)), 3)
                        ' With side 16 the ammo row is y 12 to 14, and Ammo 4 gives 4 / 8 * 14 = 7
                        ' pixels.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 24) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (30, 25). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField926_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField926.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(30, 25)
                    ' Each OnBase value sits next to its plain form in one Case, so a unit on a
                    ' base draws exactly the same bars as one off it.
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        ' The height of 3 and the offsets 8 and 4 are fixed pixel counts that do
                        ' not scale with side, so at side 40 the bars still fill only y 32 to 34
                        ' and y 36 to 38 at the bottom of the box.
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 250 with side 32 gives 37.5, which rounds to the even 38, eight
                        ' pixels past the right end of the maroon strip.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 25) / 200 * (script.FieldSideLength - 2)), 3)
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 25) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (30, 26). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField927_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField927.Paint
        If script.MiniUnitInfoOn Then
                ' In row 30 the column is the control number minus 901, so control 927 reads
                ' column 26; all three lookups in this handler use that pair.
                Select Case script.FieldState(30, 26)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Example: Energy 10 with side 32 gives 1.5, which rounds to 2. Energy 1
                        ' gives 0.15 and rounds to 0, so it looks the same as no energy.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 26) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 2 with side 32 gives 7.5 and rounds to 8; Ammo 6 gives 22.5 and
                        ' rounds to 22, both by CInt's round-half-to-even.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 26) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (30, 27). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField928_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField928.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(30, 27)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        ' The strip width, side - 2, is also the width each bar reaches at its top
                        ' value, 200 energy or 8 ammo, so all three share one pixel scale.
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Example with side 40: the scale is 38 pixels, and Energy 100 gives 100 /
                        ' 200 * 38 = 19.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 27) / 200 * (script.FieldSideLength - 2)), 3)
                        ' With side 40, Ammo 5 gives 5 / 8 * 38 = 23.75, which CInt rounds to 24.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 27) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (30, 28). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField929_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField929.Paint
        If script.MiniUnitInfoOn Then
                ' The row index comes first; writing (28, 30) instead would read the cell at row
                ' 28, column 30 rather than this one.
                Select Case script.FieldState(30, 28)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 28) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 7 with side 32 gives 26.25 and a 26-pixel bar, four pixels short of
                        ' the full 30.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 28) / 8 * (script.FieldSideLength - 2)), 3)
                        ' These calls draw through e.Graphics, which belongs to this Paint event
                        ' and is clipped to this box, so bars that run too wide are cut at its
                        ' edge instead of spilling into the next cell.
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (30, 29) is the last column of row 30, since 30 * 30 + 29 + 1 = 930.
    ''' </summary>
    Private Sub PictureBoxField930_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField930.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(30, 29)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        ' With side 8, the smallest side that keeps the bars inside the box, the
                        ' energy row is y 0 to 2 and the ammo row is y 4 to 6.
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 120 with side 32 gives 120 / 200 * 30 = 18 pixels, leaving 12
                        ' pixels of maroon to its right.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 29) / 200 * (script.FieldSideLength - 2)), 3)
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 29) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Control 931 wraps to the next row: 31 * 30 + 0 + 1 = 931, so this is cell (31, 0), not (30,
    ''' 30).
    ''' </summary>
    Private Sub PictureBoxField931_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField931.Paint
        If script.MiniUnitInfoOn Then
                ' Row 31 begins with this control, so the column restarts at 0 and the row index
                ' rises by one; Energy and Ammo below must read (31, 0) as well.
                Select Case script.FieldState(31, 0)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 180 with side 32 gives 27 pixels, leaving 3 maroon pixels at the
                        ' right end.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 0) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 4 with side 32 gives exactly 15 pixels, half of the row.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 0) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (31, 1). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField932_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField932.Paint
        If script.MiniUnitInfoOn Then
                ' In row 31 the column is the control number minus 931, so control 932 reads
                ' column 1.
                Select Case script.FieldState(31, 1)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 70 with side 24 gives 70 / 200 * 22 = 7.7, which rounds to 8
                        ' pixels out of 22.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 1) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 3 with side 24 gives 3 / 8 * 22 = 8.25, so 8 pixels.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 1) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (31, 2). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField933_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField933.Paint
        ' With the option off, this handler does one property read and returns without touching
        ' the field arrays.
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(31, 2)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' CInt raises OverflowException if the product leaves the Integer range;
                        ' at side 32 that takes Energy above about 14 billion.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 2) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 10 with side 32 gives 37.5, which rounds to 38, so ammo above 8
                        ' runs past x 30, where a full bar ends.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 2) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (31, 3). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField934_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField934.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(31, 3)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 60 with side 32 gives exactly 9 pixels; the same Energy with side
                        ' 16 gives 60 / 200 * 14 = 4.2, so 4.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 3) / 200 * (script.FieldSideLength - 2)), 3)
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 3) / 8 * (script.FieldSideLength - 2)), 3)
                        ' The fills touch only the bottom rows of the box; the cell image from y 0
                        ' to side - 9 is never painted over, which is y 0 to 23 at side 32.
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (31, 4). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField935_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField935.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(31, 4)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 30 with side 32 gives 4.5, which rounds to the even 4, while
                        ' Energy 90 gives 13.5 and rounds up to the even 14.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 4) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 1 with side 32 gives 3.75, so a single unit of ammo shows as 4
                        ' yellow pixels.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 4) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (31, 5). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField936_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField936.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(31, 5)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 190 with side 32 gives 28.5, which rounds to the even 28 rather
                        ' than 29, so 2 pixels of maroon remain.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 5) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 5 with side 32 gives 18.75 and a 19-pixel bar.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 5) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (31, 6). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField937_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField937.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(31, 6)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' At side 20 the strip is 18 pixels wide at y 12 to 14, and Energy 100
                        ' gives 9 pixels.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 6) / 200 * (script.FieldSideLength - 2)), 3)
                        ' At side 20 the ammo row is y 16 to 18, and Ammo 2 gives 4.5, which
                        ' rounds to the even 4.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 6) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (31, 7). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField938_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField938.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(31, 7)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        ' All three rectangles start at x 1, so the bars line up on the left and
                        ' grow to the right as the values rise.
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 160 with side 32 gives 24 pixels, leaving 6 pixels of maroon.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 7) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 3 at side 40 gives 3 / 8 * 38 = 14.25, so 14 pixels.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 7) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (31, 8). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField939_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField939.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(31, 8)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 20 with side 32 gives exactly 3 pixels; Energy 25 gives 3.75 and
                        ' a 4-pixel bar.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 8) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 8 at side 16 gives 14 pixels, the full row, and Ammo 0 at any side
                        ' draws nothing.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 8) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (31, 9). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField940_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField940.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(31, 9)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 140 at side 24 gives 140 / 200 * 22 = 15.4, so 15 pixels out of
                        ' 22.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 9) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 1 at side 24 gives 2.75, which rounds to 3 pixels.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 9) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (31, 10). Keep FieldState, Energy and Ammo on this same pair.
    ''' </summary>
    Private Sub PictureBoxField941_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField941.Paint
        If script.MiniUnitInfoOn Then
                Select Case script.FieldState(31, 10)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 110 with side 32 gives 16.5, which rounds to the even 16, not 17.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 10) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 6 at side 24 gives 6 / 8 * 22 = 16.5, which also rounds to the even
                        ' 16.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 10) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (31, 11), following row * 30 + column + 1 = 942.
    ''' </summary>
    Private Sub PictureBoxField942_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField942.Paint
        If script.MiniUnitInfoOn Then
                ' Control 942 gives 942 - 931 = 11; Energy and Ammo below must read (31, 11) too,
                ' or the bars show another cell's values.
                Select Case script.FieldState(31, 11)
                    Case UnitTypeEnum.BlueAttacker, UnitTypeEnum.BlueDefender, UnitTypeEnum.BlueAttackerOnBase, UnitTypeEnum.BlueDefenderOnBase, _
                        UnitTypeEnum.RedAttacker, UnitTypeEnum.RedDefender, UnitTypeEnum.RedAttackerOnBase, UnitTypeEnum.RedDefenderOnBase, _
                        UnitTypeEnum.BlueTransporter, UnitTypeEnum.BlueTransporterOnBase, UnitTypeEnum.RedTransporter, UnitTypeEnum.RedTransporterOnBase
                        Dim MaxRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                        ' Energy 130 with side 32 gives 19.5, which rounds to the even 20, leaving
                        ' 10 pixels of maroon.
                        Dim NowEnergyRectangle As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31, 11) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 8 at side 24 gives 8 / 8 * 22 = 22, the whole row, matching the
                        ' 22-pixel maroon strip above it.
                        Dim NowAmmoRectangle As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31, 11) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, MaxRectangle)
                        e.Graphics.FillRectangle(Brushes.Lime, NowEnergyRectangle)
                        e.Graphics.FillRectangle(Brushes.Yellow, NowAmmoRectangle)
                End Select
        End If
    End Sub


End Class
