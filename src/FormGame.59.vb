' Draws small energy and ammunition bars over 22 board cells, from row 24 column 24 through row 25
' column 15, with one Paint handler per PictureBox. Each handler checks script.MiniUnitInfoOn,
' then the state of its fixed cell. For any of the twelve listed unit states it fills a maroon
' track, a lime energy bar over it and a yellow ammunition bar below, all sized from
' script.FieldSideLength. The handlers keep no state of their own: every value comes from the
' shared script object at the moment of painting, so the bars change only when a box repaints.
' They do not call one another and need no order, and each draws only into the Graphics of the box
' that raised the event.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints the small status bars for map cell (24, 24). Each PictureBoxFieldN handler in this
    ''' file reads cell ((N - 1) \ 30, (N - 1) Mod 30). So 745 gives (24, 24) and 751 wraps to (25,
    ''' 0). A handler bound to a different cell shows another unit's values.
    ''' </summary>
    Private Sub PictureBoxField745_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField745.Paint
        ' With the option off, the handler draws nothing and the PictureBox shows only its own
        ' image.
        If script.MiniUnitInfoOn Then
            ' Only the twelve listed unit states reach the drawing code. Their empty Case bodies
            ' leave the Select without exiting, because Visual Basic cases never fall through. A
            ' unit state added to FieldStates gets no bars until it is listed here and in every
            ' other handler.
            Select Case script.FieldState(24, 24)
                ' Select Case evaluates the state once and takes the first matching Case, so the
                ' order of these twelve lines does not change which states get bars.
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                ' Empty cells and every unlisted state leave before any rectangle is built.
                Case Else
                    Exit Sub
            End Select
            ' Maroon track across the full bar width. x = 1 and width FieldSideLength - 2 leave
            ' one free pixel on each side. With FieldSideLength 32, it covers x 1 to 30 on rows 24
            ' to 26.
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The / operator yields a Double, so small energy values are not truncated to zero
            ' before scaling. Energy 200 fills the track exactly. With FieldSideLength 32, Energy
            ' 100 gives 100 / 200 * 30 = 15 pixels. CInt rounds halves to even, so 2.5 becomes 2.
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 24) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammunition is scaled so that 8 fills the bar width. It starts 4 pixels above the
            ' cell bottom, leaving one blank row under the energy bar. With FieldSideLength 32,
            ' Ammo 5 gives 5 / 8 * 30 = 18.75, rounded to 19 pixels on rows 28 to 30. It has no
            ' background track, so zero ammunition gives a zero-width rectangle and nothing
            ' visible.
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 24) / 8 * (script.FieldSideLength - 2)), 3)
            ' The track must be filled before the lime bar. In the reverse order, the maroon would
            ' cover the energy level completely.
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            ' EX_Dim starts at the same x and y as the track, so the lime fill grows from the left
            ' edge. Energy 0 gives width 0 and leaves only the maroon track visible.
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            ' Its rows never overlap the energy rows, so its place among the three fills does not
            ' change the result.
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars as the handler above, for cell (24, 25).
    ''' </summary>
    Private Sub PictureBoxField746_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField746.Paint
        ' The flag is read on every paint, so turning MiniUnitInfoOn off takes effect for this
        ' cell only when its PictureBox paints again.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(24, 25)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 40 the track spans 38 pixels, and Energy 50 gives 50 / 200 * 38
            ' = 9.5, which CInt rounds to the even 10.
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 25) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 25) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (24, 26).
    ''' </summary>
    Private Sub PictureBoxField747_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField747.Paint
        If script.MiniUnitInfoOn Then
            ' Index order is row, then column, in all three reads: FieldState(24, 26) here and
            ' Energy(24, 26) and Ammo(24, 26) below.
            Select Case script.FieldState(24, 26)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 26) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 3 with FieldSideLength 32 gives 3 / 8 * 30 = 11.25, so the yellow bar is 11
            ' pixels wide, covering x 1 to 11.
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 26) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            ' Brushes.Maroon, Brushes.Lime and Brushes.Yellow are shared library brushes, so the
            ' handler creates no brush of its own that would need disposing.
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (24, 27).
    ''' </summary>
    Private Sub PictureBoxField748_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField748.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(24, 27)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' Only the bar widths follow FieldSideLength. The heights stay at 3 pixels, so on a
            ' larger cell the bars grow longer but not thicker.
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 150 with FieldSideLength 32 gives 150 / 200 * 30 = 22.5, which CInt takes to
            ' the even 22, not 23.
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 27) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 27) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (24, 28).
    ''' </summary>
    Private Sub PictureBoxField749_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField749.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(24, 28)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' Every rectangle is rebuilt from script.FieldSideLength on each paint, so a change of
            ' cell size is picked up at the next repaint without any stored geometry to update.
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 28) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 8 with FieldSideLength 32 gives 8 / 8 * 30 = 30, the same width as the energy
            ' track, and Ammo 4 gives exactly 15.
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 28) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (24, 29), the last column of row 24.
    ''' </summary>
    Private Sub PictureBoxField750_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField750.Paint
        ' Column 29 comes from (750 - 1) Mod 30 = 29. It is the last index of row 24, and the next
        ' handler starts row 25 at column 0.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(24, 29)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 3 with FieldSideLength 32 gives 3 / 200 * 30 = 0.45, which rounds to 0, so a
            ' unit with very low energy shows no lime at all. Energy 5 gives 0.75 and rounds up to
            ' 1 pixel.
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 29) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 29) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            ' The ammunition width is computed apart from energy, so a unit whose lime bar rounds
            ' to zero still shows its full yellow bar.
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 0). After column 29 the numbering moves to the next row.
    ''' </summary>
    Private Sub PictureBoxField751_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField751.Paint
        If script.MiniUnitInfoOn Then
            ' Row 25 starts here: (751 - 1) \ 30 = 25 and (751 - 1) Mod 30 = 0.
            Select Case script.FieldState(25, 0)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' The track depends only on FieldSideLength, not on the cell, so every handler builds
            ' the same E_Dim. With FieldSideLength 24 it covers x 1 to 22 on rows 16 to 18.
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 0) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 0) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 1).
    ''' </summary>
    Private Sub PictureBoxField752_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField752.Paint
        If script.MiniUnitInfoOn Then
            ' Blue and red units both pass, and the bars use the same colours for either team. The
            ' state decides only whether bars appear, not how they look.
            Select Case script.FieldState(25, 1)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 1) / 200 * (script.FieldSideLength - 2)), 3)
            ' With FieldSideLength 24 the ammunition bar sits on rows 20 to 22, and Ammo 6 gives 6
            ' / 8 * 22 = 16.5, which CInt rounds to the even 16.
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 1) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 2).
    ''' </summary>
    Private Sub PictureBoxField753_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField753.Paint
        ' The handler takes nothing from sender. The cell it shows is fixed by the indices written
        ' into its code, not by which PictureBox raised the event.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(25, 2)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 2) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 2) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            ' FillRectangle draws onto e.Graphics, whose origin is the top-left corner of the box
            ' being painted. The same coordinates therefore land inside whichever cell box runs
            ' the handler.
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 3).
    ''' </summary>
    Private Sub PictureBoxField754_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField754.Paint
        If script.MiniUnitInfoOn Then
            ' The cell follows from 754 - 1 = 753 = 25 * 30 + 3, which gives row 25, column 3.
            Select Case script.FieldState(25, 3)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 3) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 2 with FieldSideLength 32 gives 2 / 8 * 30 = 7.5, and CInt rounds it to the
            ' even 8.
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 3) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 4).
    ''' </summary>
    Private Sub PictureBoxField755_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField755.Paint
        If script.MiniUnitInfoOn Then
            ' A transporter on a base, FieldStates.RedTransporterOnBase for instance, draws the
            ' same two bars as an attacker. No Case chooses a different layout.
            Select Case script.FieldState(25, 4)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 40, Energy 120 gives 120 / 200 * 38 = 22.8, which rounds to 23
            ' pixels, covering x 1 to 23.
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 4) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 4) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 5).
    ''' </summary>
    Private Sub PictureBoxField756_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField756.Paint
        ' The outer If has no Else, so with the option off the Select is never reached and this
        ' cell's FieldState is not read.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(25, 5)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 5) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 1 with FieldSideLength 32 gives 1 / 8 * 30 = 3.75, rounded to 4 pixels, so a
            ' single round of ammunition still shows.
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 5) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 6).
    ''' </summary>
    Private Sub PictureBoxField757_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField757.Paint
        If script.MiniUnitInfoOn Then
            ' 757 - 1 = 756 = 25 * 30 + 6, so this handler reads row 25, column 6.
            Select Case script.FieldState(25, 6)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 6) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 6) / 8 * (script.FieldSideLength - 2)), 3)
            ' The three fills go to the same Graphics in order, each painted over what came
            ' before. Only the lime-over-maroon overlap makes their order matter.
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 7).
    ''' </summary>
    Private Sub PictureBoxField758_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField758.Paint
        If script.MiniUnitInfoOn Then
            ' The Handles clause ties this method to the PictureBoxField758 control. If that
            ' control is renamed or replaced, the clause must be changed too, or the handler no
            ' longer runs for it.
            Select Case script.FieldState(25, 7)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 7) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 7 with FieldSideLength 32 gives 7 / 8 * 30 = 26.25, so the bar is 26 pixels
            ' wide and stops 4 pixels short of the track's right end at x 30.
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 7) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 8).
    ''' </summary>
    Private Sub PictureBoxField759_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField759.Paint
        If script.MiniUnitInfoOn Then
            ' The state is only compared here. The handler changes no game value, so repeated
            ' paints give the same picture while the values stay the same.
            Select Case script.FieldState(25, 8)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 16 the track is 14 pixels wide on rows 8 to 10, and Energy 100
            ' gives 100 / 200 * 14 = 7 pixels.
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 8) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 8) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 9).
    ''' </summary>
    Private Sub PictureBoxField760_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField760.Paint
        If script.MiniUnitInfoOn Then
            ' (760 - 1) \ 30 = 25 and (760 - 1) Mod 30 = 9, giving row 25, column 9.
            Select Case script.FieldState(25, 9)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 9) / 200 * (script.FieldSideLength - 2)), 3)
            ' With FieldSideLength 16, Ammo 4 gives 4 / 8 * 14 = 7 pixels on rows 12 to 14. That
            ' leaves row 15 as the cell's free bottom row.
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 9) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 10).
    ''' </summary>
    Private Sub PictureBoxField761_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField761.Paint
        If script.MiniUnitInfoOn Then
            ' The Select only filters and no Case sets a variable, so every unit state that passes
            ' runs exactly the same drawing code below.
            Select Case script.FieldState(25, 10)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 10) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 5 with FieldSideLength 40 gives 5 / 8 * 38 = 23.75, rounded to 24 pixels on
            ' rows 36 to 38.
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 10) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 11).
    ''' </summary>
    Private Sub PictureBoxField762_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField762.Paint
        If script.MiniUnitInfoOn Then
            ' This is row 25, column 11, from 762 - 1 = 761 = 25 * 30 + 11.
            Select Case script.FieldState(25, 11)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 175 with FieldSideLength 32 gives 175 / 200 * 30 = 26.25, so 26 of the 30
            ' track pixels turn lime and 4 stay maroon.
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 11) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 11) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 12).
    ''' </summary>
    Private Sub PictureBoxField763_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField763.Paint
        If script.MiniUnitInfoOn Then
            ' The cell index comes from 763 - 1 = 762 = 25 * 30 + 12, which is row 25, column 12.
            Select Case script.FieldState(25, 12)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 60 with FieldSideLength 24 gives 60 / 200 * 22 = 6.6, which rounds to 7
            ' pixels, covering x 1 to 7.
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 12) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 12) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 13).
    ''' </summary>
    Private Sub PictureBoxField764_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField764.Paint
        If script.MiniUnitInfoOn Then
            ' Only the state of this one cell is consulted. Neighbouring cells play no part in
            ' whether bars are drawn here.
            Select Case script.FieldState(25, 13)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 40, Energy 25 gives 25 / 200 * 38 = 4.75, which rounds to 5
            ' pixels.
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 13) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 13) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 14).
    ''' </summary>
    Private Sub PictureBoxField765_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField765.Paint
        If script.MiniUnitInfoOn Then
            ' 765 - 1 = 764 = 25 * 30 + 14, so this is row 25, column 14, the fifteenth cell of
            ' that row.
            Select Case script.FieldState(25, 14)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 14) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 6 with FieldSideLength 32 gives 6 / 8 * 30 = 22.5, which CInt rounds to the
            ' even 22 rather than 23.
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 14) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
    ''' <summary>
    ''' Same bars, for cell (25, 15). The indices in FieldState, Energy and Ammo must all name this
    ''' same cell, or the bars mix two units.
    ''' </summary>
    Private Sub PictureBoxField766_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField766.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (25, 15) comes from 766 - 1 = 765 = 25 * 30 + 15, the last cell painted in this
            ' group.
            Select Case script.FieldState(25, 15)
                Case FieldStates.BlueAttacker
                Case FieldStates.BlueDefender
                Case FieldStates.BlueAttackerOnBase
                Case FieldStates.BlueDefenderOnBase
                Case FieldStates.RedAttacker
                Case FieldStates.RedDefender
                Case FieldStates.RedAttackerOnBase
                Case FieldStates.RedDefenderOnBase
                Case FieldStates.BlueTransporter
                Case FieldStates.BlueTransporterOnBase
                Case FieldStates.RedTransporter
                Case FieldStates.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' The maroon track is drawn at full width for every listed state. Even a unit with
            ' zero energy shows a dark bar, while zero ammunition shows nothing.
            Dim E_Dim As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EX_Dim As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(25, 15) / 200 * (script.FieldSideLength - 2)), 3)
            Dim A_Dim As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(25, 15) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, E_Dim)
            ' Energy 200 and Ammo 8 together fill both bars to the same right edge, x =
            ' FieldSideLength - 2. With FieldSideLength 32 that edge is x 30.
            e.Graphics.FillRectangle(Brushes.Lime, EX_Dim)
            e.Graphics.FillRectangle(Brushes.Yellow, A_Dim)
        End If
    End Sub
End Class
