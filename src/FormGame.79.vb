' Draws small status bars over individual map-cell picture boxes while MiniUnitInfoOn is set. Each
' Paint handler is wired to one PictureBoxField control and reads one fixed cell of the shared
' FieldState, Energy and Ammo arrays. Control number N reads cell ((N - 1) \ 30, (N - 1) Mod 30),
' so 1185 reads (39, 14) and 1201 wraps to (40, 0). When that cell's state code is in the listed
' set, three bars are drawn near the bottom edge, sized from FieldSideLength: a maroon backing
' strip, a lime energy bar scaled against 200 and a yellow ammo bar scaled against 8. The handlers
' only read shared state, so a change to it shows once the control is next repainted.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints the bars for cell (39, 14). A PictureBox raises Paint after drawing its own image, so
    ''' the bars land on top of that image.
    ''' </summary>
    Private Sub PictureBoxField1185_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1185.Paint
        ' With the flag off nothing extra is drawn, and turning it on has no visible effect until
        ' the control is repainted.
        If MiniUnitInfoOn Then
            ' Only the listed state codes get bars; any other value, including 0, 3, 6 and 9,
            ' leaves the cell with just its image.
            Select Case FieldState(39, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The backing strip covers x from 1 to FieldSideLength - 2, leaving one clear
                    ' pixel on each side, and is 3 pixels tall starting 8 pixels above the bottom
                    ' edge.
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' "/" is floating-point division here, so Energy 100 with FieldSideLength 40
                    ' gives 0.5 * 38 = 19 pixels. CInt rounds to the nearest integer, sending
                    ' halves to the even value.
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 14) / 200) * (FieldSideLength - 2)), 3)
                    ' Ammo is scaled against 8 over the same width: Ammo 3 with FieldSideLength 40
                    ' gives 3 / 8 * 38 = 14.25, which rounds to 14.
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 14) / 8) * (FieldSideLength - 2)), 3)
                    ' The maroon strip must be filled before the lime bar. The part the lime bar
                    ' leaves uncovered then shows the missing share of 200; in the reverse order
                    ' the maroon would hide the energy bar.
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    ' The ammo bar has no backing strip, so at Ammo 0 its row just shows the
                    ' underlying image.
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 15); it uses the same layout and scaling as the handler for
    ''' 1185.
    ''' </summary>
    Private Sub PictureBoxField1186_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1186.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 15)
                ' States outside this list skip both the arithmetic and the drawing, so Energy and
                ' Ammo for such cells are never read.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 200 gives (200 / 200) * (FieldSideLength - 2), exactly the backing
                    ' width, so the maroon strip is fully covered.
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 15) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 15) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 16).
    ''' </summary>
    Private Sub PictureBoxField1187_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1187.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 0 gives a zero-width rectangle, so only the maroon strip is visible
                    ' in that row.
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 16) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 16) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 17).
    ''' </summary>
    Private Sub PictureBoxField1188_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1188.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 17) / 200) * (FieldSideLength - 2)), 3)
                    ' Ammo 8 gives the full FieldSideLength - 2 width, matching the length of the
                    ' energy strip above it.
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 17) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 18).
    ''' </summary>
    Private Sub PictureBoxField1189_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1189.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With FieldSideLength 40 the energy rows are 32 to 34 and the ammo rows are
                    ' 36 to 38. Row 35 stays as a gap and row 39 is left blank.
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 18) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 18) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 19).
    ''' </summary>
    Private Sub PictureBoxField1190_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1190.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 32 the width is 30, so Energy 150 gives 22.5, which
                    ' CInt rounds to the even value 22.
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 19) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 19) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 20).
    ''' </summary>
    Private Sub PictureBoxField1191_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1191.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 20) / 200) * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 32, Ammo 4 gives 4 / 8 * 30 = 15 pixels, exactly half
                    ' the strip.
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 20) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 21).
    ''' </summary>
    Private Sub PictureBoxField1192_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1192.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 50 with FieldSideLength 40 gives 9.5, which rounds to the even value
                    ' 10 rather than 9.
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 21) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 21) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 22).
    ''' </summary>
    Private Sub PictureBoxField1193_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1193.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 22) / 200) * (FieldSideLength - 2)), 3)
                    ' Ammo 1 with FieldSideLength 40 gives 4.75, which rounds to 5 pixels.
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 22) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 23).
    ''' </summary>
    Private Sub PictureBoxField1194_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1194.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 30 with FieldSideLength 40 gives 0.15 * 38 = 5.7, which rounds to 6
                    ' pixels.
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 23) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 23) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 24).
    ''' </summary>
    Private Sub PictureBoxField1195_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1195.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 24) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 24) / 8) * (FieldSideLength - 2)), 3)
                    ' All three fills use the shared Brushes instances, so nothing is created or
                    ' disposed per paint.
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 25).
    ''' </summary>
    Private Sub PictureBoxField1196_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1196.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 25) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 25) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 26).
    ''' </summary>
    Private Sub PictureBoxField1197_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1197.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 26) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 26) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 27).
    ''' </summary>
    Private Sub PictureBoxField1198_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1198.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 27) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 27) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 28).
    ''' </summary>
    Private Sub PictureBoxField1199_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1199.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 28) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 28) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (39, 29), the highest second index used with row 39 here. The next
    ''' control wraps to row 40.
    ''' </summary>
    Private Sub PictureBoxField1200_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1200.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(39, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(39, 29) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(39, 29) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (40, 0): (1201 - 1) \ 30 = 40 and (1201 - 1) Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField1201_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1201.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(40, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(40, 0) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(40, 0) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (40, 1).
    ''' </summary>
    Private Sub PictureBoxField1202_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1202.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(40, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(40, 1) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(40, 1) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (40, 2).
    ''' </summary>
    Private Sub PictureBoxField1203_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1203.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(40, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(40, 2) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(40, 2) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (40, 3).
    ''' </summary>
    Private Sub PictureBoxField1204_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1204.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(40, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(40, 3) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(40, 3) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (40, 4).
    ''' </summary>
    Private Sub PictureBoxField1205_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1205.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(40, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(40, 4) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(40, 4) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (40, 5), following the same (N - 1) \ 30 and (N - 1) Mod 30
    ''' mapping: 1205 \ 30 = 40 and 1205 Mod 30 = 5.
    ''' </summary>
    Private Sub PictureBoxField1206_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1206.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(40, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The bar sizes follow FieldSideLength at each paint, so changing it resizes
                    ' the bars on the next repaint without any other change here.
                    Dim MaxArea As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HPArea As New Rectangle(1, FieldSideLength - 8, CInt((Energy(40, 5) / 200) * (FieldSideLength - 2)), 3)
                    Dim MPArea As New Rectangle(1, FieldSideLength - 4, CInt((Ammo(40, 5) / 8) * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, MaxArea)
                    e.Graphics.FillRectangle(Brushes.Lime, HPArea)
                    e.Graphics.FillRectangle(Brushes.Yellow, MPArea)
            End Select
        End If
    End Sub

End Class
