' Draws two small horizontal bars along the bottom of each of a run of picture boxes, one Paint
' handler per box. Each handler is tied by its Handles clause to a single PictureBoxField control.
' It reads the shared script arrays at row 37 and a fixed column, from 8 for PictureBoxField1119
' up to 29 for PictureBoxField1140. It draws only when script.MiniUnitInfoOn is set and the cell's
' FieldState is one of twelve listed values; otherwise it returns without touching the box. Energy
' is scaled against 200 and Ammo against 8, both across the box width minus a one-pixel margin on
' each side, and all values are read at paint time.
Partial Public Class FormGame
    Inherits Form

    ''' <summary>
    ''' Bars for cell (37, 8). A bar only changes when this box is repainted, because the handler
    ''' reads the current script values each time it runs rather than caching them.
    ''' </summary>
    Private Sub PictureBoxField1119_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1119.Paint
        If script.MiniUnitInfoOn Then
            ' The listed states share an empty Case, so they fall through to the drawing code.
            ' Every other value, such as 0, 3, 6, 9 or 12 to 15, takes Case Else and leaves before
            ' any rectangle is built.
            Select Case script.FieldState(37, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            ' The backdrop starts at x = 1 and is side - 2 wide, leaving one pixel clear at each
            ' edge. With FieldSideLength 40 it sits at y = 32, is 38 wide and covers rows 32 to
            ' 34.
            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy is taken as a fraction of 200 and applied to the same side - 2 width, so 200
            ' exactly fills the backdrop. With side 40 and Energy 150, 150 / 200 * 38 = 28.5, and
            ' CInt rounds halves to even, giving 28.
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 8) / 200 * (script.FieldSideLength - 2)), 3)
            ' The second bar starts four pixels above the bottom and scales Ammo against 8. With
            ' side 40 it covers rows 36 to 38, leaving row 35 as a gap and row 39 blank. Ammo 3
            ' gives 3 / 8 * 38 = 14.25, rounded to 14.
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 8) / 8 * (script.FieldSideLength - 2)), 3)

            ' Maroon is filled first so the lime fill lands on top of it, and the maroon shows
            ' only where energy falls short of 200. Swapping the two calls would hide the lime.
            ' The yellow bar has no backdrop, so missing ammo shows whatever the box already
            ' painted.
            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 9). FieldState, Energy and Ammo are all indexed with the same pair, so
    ''' the bars always describe the cell whose state passed the check.
    ''' </summary>
    Private Sub PictureBoxField1120_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1120.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 9) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 9) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 10). At zero Energy the lime rectangle has width 0 and only the maroon
    ''' strip appears. At zero Ammo nothing yellow is drawn at all.
    ''' </summary>
    Private Sub PictureBoxField1121_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1121.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 10) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 10) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 11). At Energy 200 and Ammo 8 both computed widths equal side - 2, so
    ''' lime covers the maroon backdrop completely and yellow spans the same width below it.
    ''' </summary>
    Private Sub PictureBoxField1122_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1122.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 11) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 11) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 12). CInt rounds halves toward the even integer. With side 30 (width 28),
    ''' Energy 25 gives 3.5, which becomes 4, while Energy 75 gives 10.5, which becomes 10.
    ''' </summary>
    Private Sub PictureBoxField1123_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1123.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 12) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 12) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 13). The "/" operator divides in floating point before CInt, so small
    ''' values are not lost to integer division. With side 40, Energy 1 still yields 0.19 before
    ''' rounding, which gives 0 pixels.
    ''' </summary>
    Private Sub PictureBoxField1124_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1124.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 13) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 13) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 14). Every vertical position is measured back from FieldSideLength. With
    ''' side 10 the backdrop and lime start at y = 2 and the yellow at y = 6, each up to 8 pixels
    ''' wide.
    ''' </summary>
    Private Sub PictureBoxField1125_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1125.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 14) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 14) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 15). Exit Sub here leaves the Graphics untouched, so a box whose state is
    ''' not listed keeps only what the control itself painted.
    ''' </summary>
    Private Sub PictureBoxField1126_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1126.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 15) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 15) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 16). MiniUnitInfoOn is tested first, so when it is off, FieldState,
    ''' Energy and Ammo are not read at all for this box.
    ''' </summary>
    Private Sub PictureBoxField1127_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1127.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 16) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 16) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 17). The row stays 37 across these handlers while the column steps by one
    ''' with each control. Any edit to the indices has to stay matched to the box named in the
    ''' Handles clause.
    ''' </summary>
    Private Sub PictureBoxField1128_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1128.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 17) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 17) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 18). The Brushes members are shared system brushes and are used without
    ''' being created or disposed here. Rectangle is a structure, so nothing needs releasing.
    ''' </summary>
    Private Sub PictureBoxField1129_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1129.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 18) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 18) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 19). With side 48 the backdrop is 46 wide at y = 40. Energy 40 gives 46 *
    ''' 40 / 200 = 9.2, which becomes 9, and Ammo 5 gives 28.75, which becomes 29.
    ''' </summary>
    Private Sub PictureBoxField1130_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1130.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 19) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 19) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 20). Each unit of Ammo is worth (side - 2) / 8 pixels. With side 34 that
    ''' is exactly 4 pixels per unit, so Ammo 5 draws 20 pixels.
    ''' </summary>
    Private Sub PictureBoxField1131_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1131.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 20) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 20) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 21). Each unit of Energy is worth (side - 2) / 200 pixels. With side 42
    ''' that is 0.2 pixels, so it takes 5 energy to add one pixel of lime.
    ''' </summary>
    Private Sub PictureBoxField1132_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1132.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 21) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 21) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 22). Both bars are 3 pixels tall. Energy occupies rows side - 8 to side -
    ''' 6 and Ammo occupies side - 4 to side - 2, with row side - 5 between them and the last row
    ''' left alone.
    ''' </summary>
    Private Sub PictureBoxField1133_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1133.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 22) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 22) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 23). The Handles clause is the only link to PictureBoxField1134's Paint
    ''' event, so renaming that control means updating this clause as well.
    ''' </summary>
    Private Sub PictureBoxField1134_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1134.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 23) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 23) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 24). The list of states that show bars is written out separately in every
    ''' handler, so changing which states qualify means editing each copy the same way.
    ''' </summary>
    Private Sub PictureBoxField1135_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1135.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 24) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 24) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 25). With side 36 the usable width is 34. Energy 120 gives 20.4, which
    ''' becomes 20, and Ammo 6 gives 25.5, which rounds to the even value 26.
    ''' </summary>
    Private Sub PictureBoxField1136_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1136.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 25) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 25) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 26). Rounding can make a bar look full below the maximum: with side 40,
    ''' Energy 199 gives 37.81, which becomes 38, the whole backdrop width.
    ''' </summary>
    Private Sub PictureBoxField1137_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1137.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 26) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 26) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 27). With side 20 one unit of Ammo gives 18 / 8 = 2.25, drawn as 2
    ''' pixels. Two units give 4.5, which rounds to 4.
    ''' </summary>
    Private Sub PictureBoxField1138_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1138.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 27) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 27) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 28). Both lime and maroon begin at y = side - 8, so the lime bar always
    ''' starts at the backdrop's left edge and grows to the right.
    ''' </summary>
    Private Sub PictureBoxField1139_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1139.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 28) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 28) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (37, 29), the highest column in this group. With side 26 the width is 24, so
    ''' Energy 100 draws 12 pixels and Ammo 2 draws 6.
    ''' </summary>
    Private Sub PictureBoxField1140_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1140.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(37, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select

            Dim rc0 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 29) / 200 * (script.FieldSideLength - 2)), 3)
            Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 29) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rc0)
            e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
        End If
    End Sub

End Class
