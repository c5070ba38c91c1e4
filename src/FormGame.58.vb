' Draws small status bars over the field cells of row 24, columns 2 through 23, with one Paint
' handler per picture box. Each handler reads the shared script state at paint time, draws nothing
' unless MiniUnitInfoOn is set, and goes on only when the cell's FieldState code is one of the
' codes marked as units. For those cells it paints a maroon track, a lime energy bar scaled
' against 200 and a yellow ammo bar scaled against 8, all sized from FieldSideLength. The handlers
' share no state with each other and differ only in the control they handle and the column they
' read. Option Strict On forbids implicit narrowing, so each bar width's division result goes
' through CInt.
Option Strict On

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Field"

    ''' <summary>
    ''' Handles PictureBoxField723 and reads cell (24, 2). Across these handlers the picture box
    ''' number minus 721 gives the column, so 723 maps to 2 and 744 maps to 23. Keep that pairing
    ''' when copying a handler, because a mismatched index shows another cell's bars in this box.
    ''' </summary>
    Private Sub PictureBoxField723_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField723.Paint

        ' The toggle is read on every repaint, so switching it takes effect only the next time
        ' this box repaints. Until then the box keeps whatever it last drew.
        If Not script.MiniUnitInfoOn Then Exit Sub

        ' The Select works as a whitelist of drawn codes: 1, 2, 4, 5, 7, 8, 10, 11 and 16 to 19.
        ' Every other listed code, and Case Else, returns before any fill.
        Select Case script.FieldState(24, 2)
            ' Code 0 draws nothing, so the box shows only what the picture box painted itself.
            Case 0
                Exit Sub
            ' Visual Basic cases never fall through, so an empty case body just ends the Select
            ' and control reaches the drawing code below.
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            ' Case Else catches negative codes and codes above 22, so a new state code gets no
            ' bars until it is added as an empty case.
            Case Else
                Exit Sub
        End Select

        ' All three rectangles start at x = 1 and are 3 pixels tall. Together with the track width
        ' of FieldSideLength - 2, this leaves a one-pixel margin on both the left and the right.
        Dim rect, rect_Energy, rect_Ammo As Rectangle
        ' The track starts 8 pixels above the bottom edge. With FieldSideLength 30 it covers x 1
        ' to 28 and y 22 to 24.
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' In Visual Basic, / is floating division, so Energy / 200 is the filled fraction of the
        ' track. Energy 100 with FieldSideLength 30 gives 0.5 * 28 = 14 pixels. CInt rounds to the
        ' nearest integer and sends exact halves to the even value.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 2) / 200 * (script.FieldSideLength - 2)), 3)
        ' The ammo bar sits 4 pixels above the bottom, one blank row below the energy bar, and is
        ' scaled against 8. Ammo 3 with FieldSideLength 30 gives 3 / 8 * 28 = 10.5, which CInt
        ' rounds to 10, while Ammo 5 gives 17.5, which rounds to 18.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 2) / 8 * (script.FieldSideLength - 2)), 3)
        ' Fill the track before the energy bar: both use the same row, and a later fill covers an
        ' earlier one. In the reverse order the maroon would hide the energy level.
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        ' The ammo row has no track beneath it, so with Ammo 0 the width is 0 and that row shows
        ' only the picture box contents.
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' Draws the same bars as the column 2 handler, but for PictureBoxField724, reading cell (24,
    ''' 3) from FieldState, Energy and Ammo.
    ''' </summary>
    Private Sub PictureBoxField724_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField724.Paint

        ' This check comes before any array lookup, so when mini info is off no FieldState, Energy
        ' or Ammo element is read during painting.
        If Not script.MiniUnitInfoOn Then Exit Sub

        ' Only the state code decides whether bars appear. A unit cell with zero energy still gets
        ' its full maroon track.
        Select Case script.FieldState(24, 3)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            ' The unit codes come in pairs (1-2, 4-5, 7-8, 10-11), separated by codes 3, 6 and 9,
            ' which draw nothing.
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            ' Codes 16 to 19 form a run of four drawn codes, unlike the pairs above. Codes 12 to
            ' 15 and 20 to 22 on either side return.
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        ' FieldSideLength must be at least 8 for the track to start inside the box. At 8 the track
        ' starts at y 0 and the ammo bar at y 4.
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy above 200 makes the lime bar wider than the track. Energy 250 at FieldSideLength
        ' 30 gives 1.25 * 28 = 35 pixels, running past the track's right end.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 3) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 8 makes the bar exactly FieldSideLength - 2 pixels wide, the same width as the
        ' track.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 3) / 8 * (script.FieldSideLength - 2)), 3)
        ' The Brushes members are shared system brushes, so no brush is created or disposed in
        ' these handlers.
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField725 paints the bars for cell (24, 4).
    ''' </summary>
    Private Sub PictureBoxField725_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField725.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        ' The row index 24 is fixed in every handler here; only the second index changes, here 4.
        Select Case script.FieldState(24, 4)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        ' With FieldSideLength 20, the track and energy bar occupy rows 12 to 14 and the ammo bar
        ' rows 16 to 18. Row 15 stays blank and row 19 is free at the bottom.
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 50 at FieldSideLength 20 gives 50 / 200 * 18 = 4.5, which CInt rounds to the even
        ' value 4.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 4) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 2 at FieldSideLength 20 gives 2 / 8 * 18 = 4.5, rounded to 4. Ammo 6 gives 13.5,
        ' rounded to 14.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 4) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' Handler for PictureBoxField726, reading column 5 of row 24.
    ''' </summary>
    Private Sub PictureBoxField726_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField726.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        ' FieldState(24, 5) is sampled inside the Paint event, so a change to it alters the bars
        ' only after this box repaints.
        Select Case script.FieldState(24, 5)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 0 gives width 0, so no lime is drawn and only the maroon track shows.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 5) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 0 likewise gives width 0 and no yellow fill.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 5) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField727 draws the bars for cell (24, 6).
    ''' </summary>
    Private Sub PictureBoxField727_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField727.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 6)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            ' Codes 20, 21 and 22 are listed on their own, but they return exactly as Case Else
            ' would.
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 200 at FieldSideLength 30 gives exactly 28 pixels, so a full energy bar covers
        ' the whole maroon track.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 6) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 4 at FieldSideLength 24 gives 4 / 8 * 22 = 11 pixels, half of the 22-pixel width.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 6) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField728 reads column 7 of row 24.
    ''' </summary>
    Private Sub PictureBoxField728_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField728.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        ' FieldState is checked once, and Energy and Ammo are then read at the same index without
        ' another check. All three arrays must therefore share the same cell indexing.
        Select Case script.FieldState(24, 7)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 150 at FieldSideLength 32 gives 0.75 * 30 = 22.5, rounded to 22 because CInt
        ' sends halves to the even integer.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 7) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 7 at FieldSideLength 32 gives 7 / 8 * 30 = 26.25, rounded to 26.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 7) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField729 draws the bars for cell (24, 8).
    ''' </summary>
    Private Sub PictureBoxField729_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField729.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 8)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        ' e.Graphics draws in this picture box's own client coordinates, so x = 1 is one pixel in
        ' from the box's left edge, wherever the box sits on the form.
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 10 at FieldSideLength 40 gives 0.05 * 38 = 1.9, rounded to 2.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 8) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 1 at FieldSideLength 40 gives 38 / 8 = 4.75, rounded to 5, so each unit of ammo
        ' adds about 4.75 pixels.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 8) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField730 reads column 9 of row 24.
    ''' </summary>
    Private Sub PictureBoxField730_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField730.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        ' Codes 12 through 15 are consecutive non-unit codes, and each returns before any fill.
        Select Case script.FieldState(24, 9)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        ' With FieldSideLength 16, the track spans y 8 to 10 and the ammo bar y 12 to 14, both at
        ' most 14 pixels wide. Row 11 stays empty between them and row 15 at the bottom.
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 75 at FieldSideLength 16 gives 0.375 * 14 = 5.25, rounded to 5.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 9) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 3 at FieldSideLength 16 also gives 5.25, so the bar is 5 pixels wide.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 9) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField731 draws the bars for cell (24, 10).
    ''' </summary>
    Private Sub PictureBoxField731_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField731.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 10)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 180 at FieldSideLength 48 gives 0.9 * 46 = 41.4, rounded to 41.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 10) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 6 at FieldSideLength 48 gives 0.75 * 46 = 34.5, rounded to the even 34 rather than
        ' 35.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 10) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField732 draws the bars for cell (24, 11).
    ''' </summary>
    Private Sub PictureBoxField732_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField732.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 11)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' A very small energy can vanish. Energy 1 at FieldSideLength 50 gives 48 / 200 = 0.24,
        ' which rounds to 0 and draws no lime at all.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 11) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 1 at FieldSideLength 50 gives 48 / 8 = 6 pixels.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 11) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField733 reads column 12 of row 24.
    ''' </summary>
    Private Sub PictureBoxField733_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField733.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 12)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Near-full energy can look full. Energy 199 at FieldSideLength 64 gives 199 / 200 * 62 =
        ' 61.69, rounded to 62, the whole track.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 12) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 8 at FieldSideLength 64 spans all 62 pixels of the track width.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 12) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField734 draws the bars for cell (24, 13).
    ''' </summary>
    Private Sub PictureBoxField734_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField734.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 13)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy below 0 gives a negative width: Energy -40 at FieldSideLength 30 gives -0.2 * 28
        ' = -5.6, rounded to -6. Keeping Energy within 0 to 200 keeps the lime bar inside the
        ' track.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 13) / 200 * (script.FieldSideLength - 2)), 3)
        ' Likewise, Ammo within 0 to 8 keeps the yellow bar between 0 and FieldSideLength - 2
        ' pixels wide.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 13) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField735 reads column 14 of row 24.
    ''' </summary>
    Private Sub PictureBoxField735_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField735.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 14)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 25 at FieldSideLength 36 gives 0.125 * 34 = 4.25, rounded to 4.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 14) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 5 at FieldSideLength 36 gives 5 / 8 * 34 = 21.25, rounded to 21.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 14) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField736 draws the bars for cell (24, 15).
    ''' </summary>
    Private Sub PictureBoxField736_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField736.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        ' Whether this box shows bars depends only on whether FieldState(24, 15) is one of the
        ' drawn codes, checked on each repaint.
        Select Case script.FieldState(24, 15)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 30 at FieldSideLength 20 gives 0.15 * 18 = 2.7, rounded to 3.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 15) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 7 at FieldSideLength 20 gives 7 / 8 * 18 = 15.75, rounded to 16.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 15) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField737 reads column 16 of row 24.
    ''' </summary>
    Private Sub PictureBoxField737_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField737.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 16)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        ' With FieldSideLength 12, the track spans y 4 to 6 and the ammo bar y 8 to 10, and the
        ' full width is 10 pixels.
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 20 at FieldSideLength 12 gives 0.1 * 10 = 1 pixel.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 16) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 4 at FieldSideLength 12 gives half of 10, so the bar is 5 pixels wide.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 16) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField738 draws the bars for cell (24, 17).
    ''' </summary>
    Private Sub PictureBoxField738_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField738.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        ' A cell whose code is 12 draws nothing even if Energy(24, 17) holds a value, because the
        ' code check alone decides.
        Select Case script.FieldState(24, 17)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 130 at FieldSideLength 28 gives 0.65 * 26 = 16.9, rounded to 17.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 17) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 2 at FieldSideLength 28 gives 0.25 * 26 = 6.5, rounded to the even 6.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 17) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField739 reads column 18 of row 24.
    ''' </summary>
    Private Sub PictureBoxField739_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField739.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 18)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 60 at FieldSideLength 44 gives 0.3 * 42 = 12.6, rounded to 13.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 18) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 3 at FieldSideLength 44 gives 3 / 8 * 42 = 15.75, rounded to 16.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 18) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField740 draws the bars for cell (24, 19).
    ''' </summary>
    Private Sub PictureBoxField740_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField740.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        ' Code 19 is the last drawn code. Codes 20 and above never reach the fills.
        Select Case script.FieldState(24, 19)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 100 at FieldSideLength 60 gives half of 58, so the bar is 29 pixels wide.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 19) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 5 at FieldSideLength 60 gives 5 / 8 * 58 = 36.25, rounded to 36.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 19) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField741 reads column 20 of row 24.
    ''' </summary>
    Private Sub PictureBoxField741_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField741.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 20)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 10 at FieldSideLength 22 gives 0.05 * 20 = 1 pixel.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 20) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 1 at FieldSideLength 22 gives 20 / 8 = 2.5, rounded to the even 2.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 20) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField742 draws the bars for cell (24, 21).
    ''' </summary>
    Private Sub PictureBoxField742_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField742.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 21)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 140 at FieldSideLength 26 gives 0.7 * 24 = 16.8, rounded to 17.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 21) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 3 at FieldSideLength 26 gives 3 / 8 * 24 = 9 pixels exactly.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 21) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField743 reads column 22 of row 24.
    ''' </summary>
    Private Sub PictureBoxField743_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField743.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        Select Case script.FieldState(24, 22)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 175 at FieldSideLength 34 gives 0.875 * 32 = 28 pixels exactly.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 22) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 4 at FieldSideLength 34 gives half of 32, so the bar is 16 pixels wide.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 22) / 8 * (script.FieldSideLength - 2)), 3)
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


    ''' <summary>
    ''' PictureBoxField744 draws the bars for cell (24, 23), the highest column handled here.
    ''' </summary>
    Private Sub PictureBoxField744_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField744.Paint

        If Not script.MiniUnitInfoOn Then Exit Sub

        ' Column 23 follows the same offset as the rest: 744 minus 721.
        Select Case script.FieldState(24, 23)
            Case 0
                Exit Sub
            Case 1 'unit
            Case 2 'unit
            Case 3
                Exit Sub
            Case 4 'unit
            Case 5 'unit
            Case 6
                Exit Sub
            Case 7 'unit
            Case 8 'unit
            Case 9
                Exit Sub
            Case 10 'unit
            Case 11 'unit
            Case 12
                Exit Sub
            Case 13
                Exit Sub
            Case 14
                Exit Sub
            Case 15
                Exit Sub
            Case 16 'unit
            Case 17 'unit
            Case 18 'unit
            Case 19 'unit
            Case 20
                Exit Sub
            Case 21
                Exit Sub
            Case 22
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Dim rect, rect_Energy, rect_Ammo As Rectangle
        rect = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
        ' Energy 120 at FieldSideLength 24 gives 0.6 * 22 = 13.2, rounded to 13.
        rect_Energy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(24, 23) / 200 * (script.FieldSideLength - 2)), 3)
        ' Ammo 7 at FieldSideLength 24 gives 7 / 8 * 22 = 19.25, rounded to 19.
        rect_Ammo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(24, 23) / 8 * (script.FieldSideLength - 2)), 3)
        ' The track is drawn first so the lime fill on the same row stays visible. The yellow bar
        ' has its own row and needs no ordering.
        e.Graphics.FillRectangle(Brushes.Maroon, rect)
        e.Graphics.FillRectangle(Brushes.Lime, rect_Energy)
        e.Graphics.FillRectangle(Brushes.Yellow, rect_Ammo)

    End Sub


#End Region


End Class
