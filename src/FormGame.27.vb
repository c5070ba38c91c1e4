Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    '''''Unit info
    'Mini battle screen unit info
    Private Sub PictureBoxField41_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField41.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' PictureBoxField41 shows cell (1, 10): (41 - 1) \ 30 = 1 and (41 - 1) Mod 30 = 10.
            ' The Paint event runs after the PictureBox has drawn its image, so the bars land on
            ' top. Energy and Ammo are read at paint time, so the bars only change on screen when
            ' this box is repainted.
            Select Case script.FieldState(1, 10)
                ' Bars are drawn only for these FieldState values. Any other value, 0 included,
                ' leaves the cell as the PictureBox painted it. The same list is repeated in every
                ' handler below, so a change to it must be made in all of them.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    ' The bars are placed up from the bottom edge of the cell. Health fills rows
                    ' FieldSideLength - 8 to - 6, row - 5 is a one pixel gap, ammo fills rows - 4
                    ' to - 2, and the bottom row - 1 stays clear. x = 1 and width FieldSideLength
                    ' - 2 leave a one pixel margin on each side. With side 32, health is on rows
                    ' 24 to 26 and ammo on rows 28 to 30.
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is divided by 200 and multiplied by the inner width. In Visual Basic
                    ' "/" always divides as Double, so a value like 100 is not cut to 0 before the
                    ' multiply. With FieldSideLength 32 the inner width is 30, and Energy 100
                    ' gives 0.5 * 30 = 15 pixels. Energy 200 fills the maroon bar exactly.
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 10) / 200) * (script.FieldSideLength - 2)), 3)
                    ' Ammo uses the same scale, with 8 as the full value. With an inner width of
                    ' 30, Ammo 3 gives 3 / 8 * 30 = 11.25, which CInt rounds to 11. CInt rounds
                    ' exact halves to the even integer, so a result of 2.5 becomes 2, not 3.
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 10) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    ' The order matters. Lime is painted over maroon, so the maroon part still
                    ' showing is the health already lost. If maroon were drawn second it would
                    ' hide the health bar. At zero energy the width is 0 and only the maroon
                    ' shows.
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    ' The ammo bar has its own row below the maroon one and no background of its
                    ' own, so its empty part shows the cell's picture.
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField42_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField42.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Cell (1, 11), from (42 - 1) \ 30 = 1 and (42 - 1) Mod 30 = 11. The Energy and Ammo
            ' lookups below must use the same pair.
            Select Case script.FieldState(1, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 11) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 11) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField43_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField43.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 43 maps to (1, 12). The three index pairs in this handler have to stay equal.
            Select Case script.FieldState(1, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 12) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 12) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField44_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField44.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 44 maps to (1, 13), since 43 Mod 30 = 13.
            Select Case script.FieldState(1, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 13) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 13) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField45_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField45.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 45 maps to (1, 14). Only the indices differ from the handler for field 41.
            Select Case script.FieldState(1, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 14) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 14) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField46_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField46.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 46 maps to (1, 15), since 45 Mod 30 = 15.
            Select Case script.FieldState(1, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 15) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 15) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField47_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField47.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 47 maps to (1, 16). FieldState, Energy and Ammo must all use this cell.
            Select Case script.FieldState(1, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 16) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 16) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField48_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField48.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 48 maps to (1, 17), since 47 Mod 30 = 17.
            Select Case script.FieldState(1, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 17) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 17) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField49_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField49.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 49 maps to (1, 18). The drawing is the same as for field 41.
            Select Case script.FieldState(1, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 18) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 18) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField50_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField50.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 50 maps to (1, 19), since 49 Mod 30 = 19.
            Select Case script.FieldState(1, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 19) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 19) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField51_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField51.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 51 maps to (1, 20). The indices below must match this one.
            Select Case script.FieldState(1, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 20) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 20) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField52_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField52.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 52 maps to (1, 21), since 51 Mod 30 = 21.
            Select Case script.FieldState(1, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 21) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 21) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField53_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField53.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 53 maps to (1, 22). Only the indices differ from field 41.
            Select Case script.FieldState(1, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 22) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 22) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField54_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField54.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 54 maps to (1, 23), since 53 Mod 30 = 23.
            Select Case script.FieldState(1, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 23) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 23) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField55_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField55.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 55 maps to (1, 24). FieldState, Energy and Ammo share this pair.
            Select Case script.FieldState(1, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 24) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 24) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField56_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField56.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 56 maps to (1, 25), since 55 Mod 30 = 25.
            Select Case script.FieldState(1, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 25) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 25) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField57_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField57.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 57 maps to (1, 26). The drawing is the same as for field 41.
            Select Case script.FieldState(1, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 26) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 26) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField58_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField58.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 58 maps to (1, 27), since 57 Mod 30 = 27.
            Select Case script.FieldState(1, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 27) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 27) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField59_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField59.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 59 maps to (1, 28). The indices below must match this one.
            Select Case script.FieldState(1, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 28) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 28) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField60_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField60.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 60 is the last cell of row 1: (60 - 1) \ 30 = 1 and (60 - 1) Mod 30 = 29. The
            ' next field wraps to row 2.
            Select Case script.FieldState(1, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(1, 29) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(1, 29) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField61_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField61.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 61 is where the row changes: (61 - 1) \ 30 = 2 and (61 - 1) Mod 30 = 0. The
            ' column goes from 29 in the previous handler back to 0, so this numbering treats each
            ' row of the FieldState grid as 30 cells wide.
            Select Case script.FieldState(2, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(2, 0) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(2, 0) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
    Private Sub PictureBoxField62_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField62.Paint

        'Draws the unit info in the field
        If script.MiniUnitInfoOn = True Then
            ' Field 62 is the second cell of row 2: (62 - 1) \ 30 = 2 and (62 - 1) Mod 30 = 1. The
            ' Energy and Ammo lookups must use (2, 1) as well.
            Select Case script.FieldState(2, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'The backrgound, health bar and mini bar that shows the ammo level
                    Dim ammoRectangle As Rectangle
                    Dim fullBarRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim healthRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(2, 1) / 200) * (script.FieldSideLength - 2)), 3)
                    ammoRectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(2, 1) / 8) * (script.FieldSideLength - 2)), 3)

                    'Draw the info bars
                    e.Graphics.FillRectangle(Brushes.Maroon, fullBarRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, healthRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRectangle)
            End Select
        End If

    End Sub
End Class
