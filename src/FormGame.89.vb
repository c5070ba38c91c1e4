' Draws small health and ammunition bars over a run of grid tiles, with one Paint handler per
' picture box, for cells (46, 24) through (46, 29) and (47, 0) through (47, 15). Each handler is
' bound to its box through Handles and runs when that box paints. It reads from script the display
' flag, the cell's TileState, and the cell's Energy and Ammo. A listed unit state leads to three
' fills on the box's Graphics: a maroon background, a lime health part scaled against 200 and a
' yellow ammo part scaled against 8, all sized from FieldSideLength. The handlers share nothing
' with each other beyond script, and within each handler the maroon fill must come before the
' lime.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the health and ammunition bars on top of the tile at cell (46, 24), after the picture
    ''' box has drawn its own image. In these handlers the box number is first index * 30 + second
    ''' index + 1, so 46 * 30 + 24 + 1 = 1405. A box wired to the wrong cell shows another tile's
    ''' unit.
    ''' </summary>
    Private Sub PictureBoxField1405_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1405.Paint
        ' When the display is off nothing is drawn, so the tile shows only its image. Turning the
        ' display on or off changes a box only when that box next repaints.
        If script.MiniUnitInfoOn = True Then
            ' A Visual Basic Select Case runs only the first matching branch and has no
            ' fall-through. The empty branches below therefore accept their state and carry on
            ' past End Select. The list acts as a whitelist: a state added to TileState gets no
            ' bars until it has its own Case here and in every other tile handler.
            Select Case script.FieldState(46, 24)
                ' The twelve listed names cover blue and red attackers, defenders and
                ' transporters, each both on and off a base. A cell matching any of them reaches
                ' the bar drawing below.
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                ' The transporter names come after the red ones, but the order of the Cases has no
                ' effect, since every listed branch is empty and all of them lead to the same
                ' drawing.
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                ' Any state not listed leaves without drawing, whatever energy and ammo the cell
                ' holds.
                Case Else
                    ' Leaving here also means Energy and Ammo for this cell are never read, so
                    ' their values for an unlisted cell play no part in the picture.
                    Exit Sub
            End Select
            ' Both bars sit in the bottom strip of the tile, with 1 pixel of margin on the left
            ' and right. With a side of 40 pixels, the life bar covers rows 32 to 34 and the ammo
            ' bar rows 36 to 38. That leaves one empty row between the bars and one below them. A
            ' side under 8 would push the life bar above the top edge.
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The filled part treats an energy of 200 as a full bar. The division gives a
            ' fraction, which is rounded to whole pixels when passed as the width. With a side of
            ' 40, energy 100 gives 100 / 200 * 38 = 19 pixels. Energy 0 gives a width of 0, so
            ' only the maroon background shows.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(46, 24) / 200 * (script.FieldSideLength - 2), 3)
            ' Ammo treats 8 as a full bar on the same width. An ammo of 3 at a side of 40 gives 3
            ' / 8 * 38 = 14.25, drawn as 14 pixels. This bar has no background, so an ammo of 0
            ' leaves its strip showing the tile image.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(46, 24) / 8 * (script.FieldSideLength - 2), 3)
            ' The full-width maroon bar must be painted before the lime bar. The lime part then
            ' covers it, leaving maroon only where health is missing. Swapping the two calls would
            ' hide the current health behind the maroon.
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            ' The Rectangle constructor takes whole numbers, so each width is converted by Visual
            ' Basic's usual rounding, which takes a half to the nearest even number. At a side of
            ' 40, energy 50 gives 9.5 and a width of 10, while energy 150 gives 28.5 and a width
            ' of 28.
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            ' The yellow strip starts four rows below the top of the life bar and is three rows
            ' high, so it never overlaps the maroon or lime fills, whatever the values.
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Same drawing as for box 1405, for cell (46, 25): 46 * 30 + 25 + 1 = 1406. The cell indices
    ''' appear in the Select and in both bar widths, so all three must change together.
    ''' </summary>
    Private Sub PictureBoxField1406_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1406.Paint
        ' Comparing with True gives the same result as testing the flag directly. A False flag
        ' skips the whole body, so neither state nor energy nor ammo is read.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 25)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' At a side of 30, this background spans x 1 to 28 in rows 22 to 24, so the lime and
            ' yellow widths scale to 28 pixels rather than 38.
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 200 fills the bar exactly: 200 / 200 * 28 = 28 at a side of 30. That is the
            ' same width as the maroon background, so no maroon is left showing.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(46, 25) / 200 * (script.FieldSideLength - 2), 3)
            ' At a side of 30, a full ammo of 8 gives 8 / 8 * 28 = 28 pixels. Ammo 1 gives 3.5,
            ' which rounds to the even 4.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(46, 25) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (46, 26): 46 * 30 + 26 + 1 = 1407. The state list must match the other tile
    ''' handlers, or this tile alone shows different behaviour.
    ''' </summary>
    Private Sub PictureBoxField1407_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1407.Paint
        If script.MiniUnitInfoOn = True Then
            ' The state is fetched once and compared against each Case in turn until one matches.
            ' A match on any listed name ends the Select with nothing done.
            Select Case script.FieldState(46, 26)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At a side of 40, energies of 1 and 2 give 0.19 and 0.38, which round to zero width
            ' and show all maroon. Energy 3 gives 0.57 and one lime pixel.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(46, 26) / 200 * (script.FieldSideLength - 2), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(46, 26) / 8 * (script.FieldSideLength - 2), 3)
            ' FillRectangle draws on this box's own Graphics, whose origin is the box's top-left
            ' corner, so the same x of 1 puts every bar at the left edge of its own tile.
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (46, 27): 46 * 30 + 27 + 1 = 1408. Energy is read from the same cell as the
    ''' state, so the bar always belongs to the tile that passed the check.
    ''' </summary>
    Private Sub PictureBoxField1408_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1408.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 27)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' The background depends only on FieldSideLength and not on the cell, so every unit
            ' tile of the same side shows a maroon strip of equal length.
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(46, 27) / 200 * (script.FieldSideLength - 2), 3)
            ' Ammo above 8 gives a width greater than FieldSideLength - 2. Ammo 10 at a side of 40
            ' gives 47.5, rounded to 48, and the yellow runs to the right edge, where drawing is
            ' clipped to the box.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(46, 27) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            ' The three fills use the shared brushes from Brushes, which are not created here, so
            ' nothing needs disposing when the handler returns.
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (46, 28): 46 * 30 + 28 + 1 = 1409. The scale of 200 for energy and 8 for ammo
    ''' matches every other tile.
    ''' </summary>
    Private Sub PictureBoxField1409_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1409.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(46, 28)
                ' Blue and red versions of each unit kind are accepted alike. The bars carry no
                ' team colour, so both sides show the same maroon, lime and yellow.
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At a side of 50, energy 120 gives 120 / 200 * 48 = 28.8, drawn as 29 pixels against
            ' a 48-pixel maroon background.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(46, 28) / 200 * (script.FieldSideLength - 2), 3)
            ' At a side of 50, the ammo strip starts at row 46, and ammo 5 gives 5 / 8 * 48 = 30
            ' pixels exactly.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(46, 28) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (46, 29): 46 * 30 + 29 + 1 = 1410. This is the highest second index used here;
    ''' the next box moves to first index 47.
    ''' </summary>
    Private Sub PictureBoxField1410_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1410.Paint
        If script.MiniUnitInfoOn = True Then
            ' This handler reads cell (46, 29), and the handler for box 1411 reads (47, 0), so
            ' these neighbouring box numbers use cells whose first index differs.
            Select Case script.FieldState(46, 29)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With the smallest side that keeps the bars inside the tile, 8, the life bar starts
            ' at row 0 and the background is 6 pixels wide.
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(46, 29) / 200 * (script.FieldSideLength - 2), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(46, 29) / 8 * (script.FieldSideLength - 2), 3)
            ' These fills run on every Paint event of this box, including those raised when the
            ' window is uncovered, so the bars are laid over the image each time it is drawn.
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Box 1411 starts the next first index: 47 * 30 + 0 + 1 = 1411. The second index goes back to
    ''' 0 after 29, so the box number does not carry over to a larger second index.
    ''' </summary>
    Private Sub PictureBoxField1411_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1411.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(47, 0)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    ' Only Case Else exits early. A listed state always continues, because an
                    ' empty Case body does nothing and control moves to the line after End Select.
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 75 at a side of 40 gives 75 / 200 * 38 = 14.25, which rounds down to 14
            ' pixels and leaves 24 pixels of maroon on the right.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 0) / 200 * (script.FieldSideLength - 2), 3)
            ' Ammo 4 at a side of 40 fills exactly half the strip: 4 / 8 * 38 = 19.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 0) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 1): 47 * 30 + 1 + 1 = 1412.
    ''' </summary>
    Private Sub PictureBoxField1412_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1412.Paint
        If script.MiniUnitInfoOn = True Then
            ' Each handler has its own copy of this list. The list here has the same twelve
            ' entries, in the same order, as the handler for box 1405.
            Select Case script.FieldState(47, 1)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At a side of 20, the life bar sits at row 12 and spans 18 pixels, and energy 100
            ' fills 9 of them.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 1) / 200 * (script.FieldSideLength - 2), 3)
            ' At a side of 20, ammo 3 gives 3 / 8 * 18 = 6.75, drawn 7 pixels wide in rows 16 to
            ' 18.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 1) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 2): 47 * 30 + 2 + 1 = 1413. The state list and bar layout match box
    ''' 1405.
    ''' </summary>
    Private Sub PictureBoxField1413_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1413.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(47, 2)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' The height of 3 and the x offset of 1 are fixed and do not scale with
            ' FieldSideLength, so a larger tile gets longer bars but not taller ones.
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 2) / 200 * (script.FieldSideLength - 2), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 2) / 8 * (script.FieldSideLength - 2), 3)
            ' Because the maroon fill spans the full width, the visible maroon length shows the
            ' missing health. At a side of 40 with energy 160, lime covers 30.4, rounded to 30
            ' pixels, and maroon shows for the last 8.
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 3): 47 * 30 + 3 + 1 = 1414.
    ''' </summary>
    Private Sub PictureBoxField1414_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1414.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(47, 3)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 199 gives 37.81 at a side of 40, drawn as 38, so the bar already looks full
            ' one point below 200.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 3) / 200 * (script.FieldSideLength - 2), 3)
            ' Ammo 7 at a side of 40 gives 33.25, drawn 33 pixels wide, which leaves 5 pixels of
            ' the tile image to the right of the yellow.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 3) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 4): 47 * 30 + 4 + 1 = 1415. The maroon bar must still be drawn before the
    ''' lime bar here.
    ''' </summary>
    Private Sub PictureBoxField1415_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1415.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(47, 4)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' At a side of 60, the background is 58 pixels wide at row 52, so each energy point is
            ' worth 0.29 pixels.
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 4) / 200 * (script.FieldSideLength - 2), 3)
            ' At a side of 60, ammo is scaled by 58 / 8 = 7.25 pixels per round, so ammo 2 gives
            ' 14.5, which rounds to the even 14.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 4) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 5): 47 * 30 + 5 + 1 = 1416.
    ''' </summary>
    Private Sub PictureBoxField1416_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1416.Paint
        If script.MiniUnitInfoOn = True Then
            ' Both the base and non-base name of each unit kind are listed, so a cell changing
            ' from one to the other keeps its bars.
            Select Case script.FieldState(47, 5)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At a side of 40, each energy point is worth 38 / 200 = 0.19 pixels, so a change of
            ' one or two points may leave the lime edge where it was.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 5) / 200 * (script.FieldSideLength - 2), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 5) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            ' The yellow fill could sit anywhere among the three calls without changing the
            ' picture, because its strip shares no rows with the life bar.
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 6): 47 * 30 + 6 + 1 = 1417. The tile is skipped whenever its state is
    ''' not in the list.
    ''' </summary>
    Private Sub PictureBoxField1417_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1417.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(47, 6)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' At a side of 40, the life bar occupies rows 32 to 34 and nothing is painted in rows
            ' 0 to 31, so the upper part of the tile image stays as the box drew it.
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 40 at a side of 40 gives 40 / 200 * 38 = 7.6, drawn 8 pixels wide.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 6) / 200 * (script.FieldSideLength - 2), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 6) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 7): 47 * 30 + 7 + 1 = 1418.
    ''' </summary>
    Private Sub PictureBoxField1418_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1418.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(47, 7)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At a side of 24, energy 100 gives 100 / 200 * 22 = 11 pixels, half of the 22-pixel
            ' background at row 16.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 7) / 200 * (script.FieldSideLength - 2), 3)
            ' At a side of 24, the ammo strip covers rows 20 to 22 and leaves row 23 empty. Ammo 6
            ' gives 16.5, which rounds to the even 16.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 7) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 8): 47 * 30 + 8 + 1 = 1419. Widths are rounded to whole pixels as for box
    ''' 1405.
    ''' </summary>
    Private Sub PictureBoxField1419_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1419.Paint
        If script.MiniUnitInfoOn = True Then
            ' The list here decides only whether bars appear. Which listed name matched has no
            ' effect on the colours or sizes drawn.
            Select Case script.FieldState(47, 8)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 25 at a side of 40 gives 4.75, which makes a 5-pixel lime bar.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 8) / 200 * (script.FieldSideLength - 2), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 8) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            ' Lime is painted over the left end of the maroon in the same three rows. With energy
            ' 0 the lime rectangle has no width and the maroon stays whole.
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 9): 47 * 30 + 9 + 1 = 1420.
    ''' </summary>
    Private Sub PictureBoxField1420_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1420.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(47, 9)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At a side of 32, energy 80 gives 80 / 200 * 30 = 12 pixels of lime, starting at x 1.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 9) / 200 * (script.FieldSideLength - 2), 3)
            ' At a side of 32, ammo 5 gives 5 / 8 * 30 = 18.75, drawn as 19 pixels.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 9) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 10): 47 * 30 + 10 + 1 = 1421. The cell indices in the Select and in both
    ''' widths must stay the same.
    ''' </summary>
    Private Sub PictureBoxField1421_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1421.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(47, 10)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' At a side of 10, the life bar is 8 pixels wide at row 2 and the ammo bar sits at row
            ' 6, so the bars take up the lower eight rows of the tile.
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At a side of 10, energy 130 gives 130 / 200 * 8 = 5.2, drawn 5 pixels wide.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 10) / 200 * (script.FieldSideLength - 2), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 10) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 11): 47 * 30 + 11 + 1 = 1422.
    ''' </summary>
    Private Sub PictureBoxField1422_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1422.Paint
        If script.MiniUnitInfoOn = True Then
            ' Every branch except Case Else is empty, so the order of the twelve names does not
            ' matter; only whether a name is in the list does.
            Select Case script.FieldState(47, 11)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 11) / 200 * (script.FieldSideLength - 2), 3)
            ' Ammo 6 at a side of 40 gives 6 / 8 * 38 = 28.5, which rounds to the even 28 rather
            ' than to 29.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 11) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 12): 47 * 30 + 12 + 1 = 1423. An ammo of 0 draws no yellow bar here
    ''' either.
    ''' </summary>
    Private Sub PictureBoxField1423_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1423.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(47, 12)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 180 at a side of 40 gives 34.2, drawn 34 pixels wide, which leaves 4 pixels
            ' of maroon.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 12) / 200 * (script.FieldSideLength - 2), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 12) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            ' The ammo fill starts at x 1 like the life bars, so equal fractions end at the same
            ' right edge. Energy 100 and ammo 4 both end after 19 pixels at a side of 40.
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 13): 47 * 30 + 13 + 1 = 1424.
    ''' </summary>
    Private Sub PictureBoxField1424_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1424.Paint
        If script.MiniUnitInfoOn = True Then
            ' The cell value is compared against TileState members by name, so this check holds
            ' whatever numbers the enumeration gives those members.
            Select Case script.FieldState(47, 13)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 60 at a side of 40 gives 11.4, drawn 11 pixels wide.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 13) / 200 * (script.FieldSideLength - 2), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 13) / 8 * (script.FieldSideLength - 2), 3)
            ' Each call covers its rectangle completely, so the colour of each pixel in the life
            ' rows comes from the last fill that touches it.
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 14): 47 * 30 + 14 + 1 = 1425. The bottom-strip layout depends on
    ''' FieldSideLength exactly as for box 1405.
    ''' </summary>
    Private Sub PictureBoxField1425_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1425.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(47, 14)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 90 at a side of 40 gives 17.1, drawn as 17 pixels, while energy 100 would
            ' give 19, so ten points of health come to about two pixels here.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 14) / 200 * (script.FieldSideLength - 2), 3)
            ' Ammo 8 at a side of 40 gives 38, the full strip width from x 1 to x 38.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 14) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub
    ''' <summary>
    ''' Bars for cell (47, 15): 47 * 30 + 15 + 1 = 1426. Like every tile handler, this one reads the
    ''' state fresh on each repaint, so a state change shows once the box is redrawn.
    ''' </summary>
    Private Sub PictureBoxField1426_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1426.Paint
        If script.MiniUnitInfoOn = True Then
            ' The state is read before Energy and Ammo, so for an unlisted state neither of those
            ' values for (47, 15) is ever looked at.
            Select Case script.FieldState(47, 15)
                Case TileState.BlueAttacker
                Case TileState.BlueDefender
                Case TileState.BlueAttackerOnBase
                Case TileState.BlueDefenderOnBase
                Case TileState.RedAttacker
                Case TileState.RedDefender
                Case TileState.RedAttackerOnBase
                Case TileState.RedDefenderOnBase
                Case TileState.BlueTransporter
                Case TileState.BlueTransporterOnBase
                Case TileState.RedTransporter
                Case TileState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim LifeBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 140 at a side of 40 gives 26.6, drawn 27 pixels wide.
            Dim LifeBar2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(47, 15) / 200 * (script.FieldSideLength - 2), 3)
            ' Ammo 1 at a side of 40 gives 4.75, drawn 5 pixels wide, so a single round still
            ' shows as a short yellow stub.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(47, 15) / 8 * (script.FieldSideLength - 2), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, LifeBar)
            e.Graphics.FillRectangle(Brushes.Lime, LifeBar2)
            ' After this last fill the handler returns, and the box shows its image with the three
            ' bars on top until it is next repainted.
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

End Class
