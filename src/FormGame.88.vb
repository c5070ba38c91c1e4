' Draws small status bars over a row of field picture boxes, with one Paint handler per box, and
' each handler reads a fixed cell of the shared script arrays. In every handler here the row is 46
' and the column is the box number minus 1381, so box 1383 reads column 2 and box 1404 reads
' column 23. The handler paints only when the script's MiniUnitInfoOn flag is set and that cell's
' FieldState is one of the listed codes. It then draws a full-width track, an energy fill scaled
' against 200 and an ammo fill scaled against 8, all sized from FieldSideLength. Otherwise nothing
' is drawn, and the bars show script values only as of the box's last repaint.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Field"
    ''' <summary>
    ''' Runs whenever box 1383 repaints and reads script state at that moment, so the bars change
    ''' only after the box is invalidated and painted again. The fills go onto e.Graphics, on top of
    ''' what the picture box has already drawn.
    ''' </summary>
    Private Sub PictureBoxField1383_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1383.Paint
        ' With the flag off the handler falls through and draws nothing, leaving the box as it is.
        If script.MiniUnitInfoOn = True Then
            ' Cell (46, 2) belongs to this box; the second index is the box number 1383 minus
            ' 1381.
            Select Case script.FieldState(46, 2)
                ' Only these twelve codes get bars, and any other value, including 0, goes to Case
                ' Else. Each handler keeps its own copy of this list, so editing it here changes
                ' only this box.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The full-width track starts at x = 1 and is FieldSideLength - 2 wide, so
                    ' with a side of 40 it covers x 1 to 38. It starts 8 pixels above
                    ' FieldSideLength and is 3 pixels tall, so for a side of 40 it fills rows 32
                    ' to 34.
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    ' Uses the same origin as the track, with the width scaled by Energy / 200.
                    ' VB's / is floating-point division, so a value below 200 does not truncate to
                    ' zero. With a side of 40 the track is 38 wide: energy 100 gives 19, and
                    ' energy 50 gives 9.5, which CInt rounds to the even 10.
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 2) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    ' Starts 4 pixels above FieldSideLength, which leaves a one-row gap after the
                    ' energy bar; with a side of 40 it fills rows 36 to 38 and row 35 is left
                    ' untouched. The width is Ammo / 8 of the track: ammo 3 gives 14.25, drawn 14,
                    ' and ammo 8 fills all 38.
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 2) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    ' The track is filled first so that the lime fill painted next lies over it;
                    ' swapping these two calls would hide the energy level.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    ' The ammo row has no background track, so only its filled part is visible.
                    ' The Brushes members are shared system brushes and are not disposed here.
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    ' Any other state code leaves this box without bars.
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same layout as box 1383, for cell (46, 3).
    ''' </summary>
    Private Sub PictureBoxField1384_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1384.Paint


        If script.MiniUnitInfoOn = True Then
            ' 1384 minus 1381 gives column 3.
            Select Case script.FieldState(46, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 3) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 3) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 4) using the shared FieldSideLength, so every box in this row
    ''' resizes its bars together when that value changes.
    ''' </summary>
    Private Sub PictureBoxField1385_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1385.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 4) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 4) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 5) and behaves like the other handlers.
    ''' </summary>
    Private Sub PictureBoxField1386_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1386.Paint


        If script.MiniUnitInfoOn = True Then
            ' Column 5 comes from 1386 minus 1381.
            Select Case script.FieldState(46, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 5) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 5) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If

    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 6).
    ''' </summary>
    Private Sub PictureBoxField1387_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1387.Paint


        ' MiniUnitInfoOn is checked on every paint, so toggling it takes effect at each box's next
        ' repaint.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 6) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 6) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    ' The three fills run in a fixed order: background track, then energy level,
                    ' then the separate ammo row.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 7); the Select and arithmetic match the earlier handlers apart
    ''' from the column.
    ''' </summary>
    Private Sub PictureBoxField1388_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1388.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 7)
                ' State codes outside this list, such as 3 or 6, draw nothing; every handler in
                ' this file uses the same list.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 7) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 7) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 8).
    ''' </summary>
    Private Sub PictureBoxField1389_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1389.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The track rectangle depends only on FieldSideLength, not on the cell's
                    ' values, so it is the same size in every box.
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 8) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 8) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 9).
    ''' </summary>
    Private Sub PictureBoxField1390_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1390.Paint


        If script.MiniUnitInfoOn = True Then
            ' Column 9 is 1390 minus 1381.
            Select Case script.FieldState(46, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 9) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 9) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    ' Case Else returns before any drawing, so unlisted codes leave no partial
                    ' bars.
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 10).
    ''' </summary>
    Private Sub PictureBoxField1391_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1391.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 10) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 10) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 11).
    ''' </summary>
    Private Sub PictureBoxField1392_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1392.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 11) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 11) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 12).
    ''' </summary>
    Private Sub PictureBoxField1393_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1393.Paint


        If script.MiniUnitInfoOn = True Then
            ' Column 12 is 1393 minus 1381. A copy of this handler made for another box must
            ' change the index here and in both the Energy and Ammo reads.
            Select Case script.FieldState(46, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 12) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 12) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 13).
    ''' </summary>
    Private Sub PictureBoxField1394_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1394.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 13) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 13) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 14).
    ''' </summary>
    Private Sub PictureBoxField1395_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1395.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 14) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 14) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    ' Unlisted state codes exit here without drawing.
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 15).
    ''' </summary>
    Private Sub PictureBoxField1396_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1396.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 15) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 15) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 16).
    ''' </summary>
    Private Sub PictureBoxField1397_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1397.Paint


        If script.MiniUnitInfoOn = True Then
            ' The Select matches the exact value of FieldState(46, 16) against the list, so only
            ' those codes draw.
            Select Case script.FieldState(46, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 16) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 16) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 17).
    ''' </summary>
    Private Sub PictureBoxField1398_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1398.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 17) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 17) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 18).
    ''' </summary>
    Private Sub PictureBoxField1399_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1399.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 18) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 18) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    ' Maroon is drawn before lime, as in every handler here, so the lime level
                    ' stays visible over the track.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 19).
    ''' </summary>
    Private Sub PictureBoxField1400_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1400.Paint


        If script.MiniUnitInfoOn = True Then
            ' Column 19 is 1400 minus 1381.
            Select Case script.FieldState(46, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 19) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 19) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 20).
    ''' </summary>
    Private Sub PictureBoxField1401_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1401.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 20) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 20) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 21).
    ''' </summary>
    Private Sub PictureBoxField1402_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1402.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 21)
                ' All of 16 to 19 qualify, while 12 to 15 fall through to Case Else.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 21) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 21) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 22).
    ''' </summary>
    Private Sub PictureBoxField1403_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1403.Paint


        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 22) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 22) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints bars for cell (46, 23), the last column handled in this file.
    ''' </summary>
    Private Sub PictureBoxField1404_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1404.Paint


        If script.MiniUnitInfoOn = True Then
            ' Column 23 is 1404 minus 1381.
            Select Case script.FieldState(46, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, CInt(3))
                    Dim MaxEnergyRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(46, 23) / 200 * (script.FieldSideLength - 2)), CInt(3))
                    Dim MaxAmmoRectangle As Rectangle = _
                        New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(46, 23) / 8 * (script.FieldSideLength - 2)), CInt(3))
                    ' The bars are recomputed on each paint and nothing is stored, so no cleanup
                    ' is needed afterwards.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, MaxEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, MaxAmmoRectangle)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub
#End Region

End Class
