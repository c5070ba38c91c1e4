' Draws a small status overlay on top of the unit pictures in row 38 of the board, with one Paint
' handler per PictureBox for columns 0 through 21. Every handler only reads from the shared script
' object. MiniUnitInfoOn decides whether anything is drawn, FieldState for the handler's own cell
' decides whether that cell gets bars, Energy and Ammo set the bar widths, and FieldSideLength
' sets the geometry. Nothing here writes game state, so the bars change only when the owning box
' repaints after those values change. Within each handler, the maroon track must be filled before
' the lime energy bar so that the bar stays visible.
Partial Public Class FormGame
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Paints the unit overlay for board cell (38, 0). A PictureBox draws its image before it raises
  ''' Paint, so these bars sit on top of the unit picture. Each handler below does the same for the
  ''' next column of row 38, ending with column 21 in PictureBoxField1162.
  ''' </summary>
  Private Sub PictureBoxField1141_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1141.Paint
    ' With the overlay off, nothing is drawn. A change to this flag shows only after the box
    ' repaints.
    If script.MiniUnitInfoOn Then
      ' Only the state values in the Case list draw bars. Any other value, including 0, leaves the
      ' cell showing only its image.
      Select Case script.FieldState(38, 0)
        ' The list is a gapped set, not a range. States 3, 6 and 9, and the run 12 to 15, sit
        ' between listed values yet draw nothing.
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          ' Rectangle is a structure, so these two need no New before they are assigned below.
          ' Both are rebuilt on every paint from the current Energy and Ammo values.
          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          ' The maroon track runs from x 1 to side-2, which leaves a one-pixel margin on each
          ' side. Energy starts at side-8 and ammo at side-4, and each bar is 3 pixels high, so
          ' one row separates them and the bottom row stays clear. In a 40-pixel cell, energy
          ' covers rows 32 to 34 and ammo covers rows 36 to 38. In cells smaller than 8 pixels,
          ' the bars would start above the top edge.
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy is drawn as a fraction of 200 across the same width as the track. The / operator
        ' divides in floating point, so low values are not cut to zero before scaling, and CInt
        ' rounds half to even. In a 40-pixel cell, energy 100 gives 100/200*38 = 19 pixels.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 0) / 200) * (script.FieldSideLength - 2)), 3)

        ' Ammo uses 8 as the full amount. In a 40-pixel cell, ammo 3 gives 3/8*38 = 14.25, which
        ' rounds to 14 pixels. Ammo 0 gives width 0, so no yellow shows.
        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 0) / 8) * (script.FieldSideLength - 2)), 3)


          ' The track must be filled before the energy bar, or it would cover it. The maroon left
          ' visible is the missing share of 200.
          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          ' Lime starts at the same x and row as the track, so the two differ only in width.
          ' Energy 200 covers the track exactly, and energy 0 leaves it all maroon.
          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          ' The ammo bar has no track behind it, so missing ammo shows the picture underneath.
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 1).
  ''' </summary>
  Private Sub PictureBoxField1142_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1142.Paint
    ' The sender argument is unused, because each handler is bound by Handles to one box and names
    ' its own cell, here column 1.
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 1)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 150 in a 40-pixel cell gives 0.75*38 = 28.5, which CInt rounds to even, so the
        ' bar is 28 pixels, not 29.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 1) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 1) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          ' Yellow sits on rows that the energy track does not use, so the order of these last two
          ' fills does not change what shows.
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 2).
  ''' </summary>
  Private Sub PictureBoxField1143_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1143.Paint
    If script.MiniUnitInfoOn Then
      ' This is column 2 of row 38. In every handler here, the box number minus 1141 matches the
      ' column index.
      Select Case script.FieldState(38, 2)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          ' In a 32-pixel cell the track is 30 pixels wide on rows 24 to 26, and ammo fills rows
          ' 28 to 30.
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 2) / 200) * (script.FieldSideLength - 2)), 3)

        ' Ammo 1 in a 40-pixel cell gives 38/8 = 4.75, which rounds to 5 pixels of yellow.
        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 2) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 3).
  ''' </summary>
  Private Sub PictureBoxField1144_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1144.Paint
    ' Every handler in this row reads the same flag on each paint, so one setting switches the
    ' overlay for all of these cells once they redraw.
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 3)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          ' FieldSideLength is read again for each rectangle, so all three shapes follow the
          ' current cell size with no cached value.
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 3) / 200) * (script.FieldSideLength - 2)), 3)

        ' Ammo 8 gives the full 38 pixels in a 40-pixel cell, the same width as the maroon track
        ' above it.
        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 3) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 4).
  ''' </summary>
  Private Sub PictureBoxField1145_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1145.Paint
    If script.MiniUnitInfoOn Then
      ' FieldState is indexed row first, then column, matching the Energy and Ammo lookups below.
      Select Case script.FieldState(38, 4)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' In a 32-pixel cell, energy 50 gives 50/200*30 = 7.5, and round-half-to-even makes it 8.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 4) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 4) / 8) * (script.FieldSideLength - 2)), 3)


          ' The coordinates are relative to this PictureBox, because e.Graphics paints its client
          ' area, not the whole board.
          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 5).
  ''' </summary>
  Private Sub PictureBoxField1146_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1146.Paint
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 5)
        ' A new state value that should show bars must be added to this list in every handler. The
        ' lists in all the handlers shown are identical.
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy above 200 gives a lime bar wider than the track, and anything past the box edge
        ' is clipped by the Paint graphics.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 5) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 5) / 8) * (script.FieldSideLength - 2)), 3)


          ' Brushes.Maroon and the other Brushes members are shared stock brushes, so nothing is
          ' created or disposed on each paint.
          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 6).
  ''' </summary>
  Private Sub PictureBoxField1147_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1147.Paint
    ' With the flag off, the handler returns without touching e.Graphics, so only the image the
    ' PictureBox has already drawn is shown.
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 6)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 20 in a 40-pixel cell gives 0.1*38 = 3.8, which rounds to 4 pixels, so low energy
        ' still shows a sliver.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 6) / 200) * (script.FieldSideLength - 2)), 3)

        ' Ammo 3 and 5 in a 40-pixel cell give 14.25 and 23.75, so 14 and 24 pixels. In that cell,
        ' each unit of ammo is worth 4.75 pixels before rounding.
        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 6) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 7).
  ''' </summary>
  Private Sub PictureBoxField1148_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1148.Paint
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 7)
        ' There is no Case Else, so an unlisted state skips straight to End Select without
        ' building any rectangle.
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 199 in a 40-pixel cell gives 37.81, which rounds to 38, so the bar looks full one
        ' point short of 200.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 7) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 7) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          ' The ammo bar grows rightward from x 1 like the energy bar, so a partial bar always
          ' starts at the left edge of the track area.
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 8).
  ''' </summary>
  Private Sub PictureBoxField1149_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1149.Paint
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 8)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          ' In a 10-pixel cell the track is 8 pixels wide, with energy on rows 2 to 4 and ammo on
          ' rows 6 to 8, so the layout still fits.
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 1 in a 40-pixel cell gives 0.19, which rounds to 0, so a unit with a little
        ' energy can show no lime at all.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 8) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 8) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          ' Nothing is cleared before filling. Each paint starts from the image the box has just
          ' drawn, so no bar from an earlier paint remains.
          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 9).
  ''' </summary>
  Private Sub PictureBoxField1150_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1150.Paint
    If script.MiniUnitInfoOn Then
      ' This is column 9. Pointing a box at another cell means editing the index pair in all three
      ' lookups of its handler: FieldState, Energy and Ammo.
      Select Case script.FieldState(38, 9)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' CInt throws an OverflowException if the scaled energy falls outside the Integer range.
        ' The exception leaves the handler before any fill runs.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 9) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 9) / 8) * (script.FieldSideLength - 2)), 3)


          ' The maroon track is drawn whenever the state is listed, even at full energy, where the
          ' lime then hides it completely.
          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 10).
  ''' </summary>
  Private Sub PictureBoxField1151_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1151.Paint
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 10)
        ' States 10 and 11 draw bars, 12 through 15 do not, and 16 through 19 draw them again.
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 5 in a 40-pixel cell gives 0.95, which rounds to 1 pixel, the smallest bar that
        ' shows.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 10) / 200) * (script.FieldSideLength - 2)), 3)

        ' Ammo 2 in a 40-pixel cell gives 9.5, which rounds to even 10. Ammo 6 gives 28.5, which
        ' rounds to 28.
        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 10) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 11).
  ''' </summary>
  Private Sub PictureBoxField1152_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1152.Paint
    ' The flag is checked before any array lookup, so with the overlay off, FieldState, Energy and
    ' Ammo are not read for this cell.
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 11)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          ' The track rectangle depends only on FieldSideLength, so it is the same for every
          ' listed cell of one size. Only the two bars vary.
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 11) / 200) * (script.FieldSideLength - 2)), 3)

        ' In a 48-pixel cell the track is 46 pixels wide, so ammo 4 gives 46/2 = 23 pixels, on
        ' rows 44 to 46.
        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 11) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 12).
  ''' </summary>
  Private Sub PictureBoxField1153_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1153.Paint
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 12)
        ' Every handler in this row uses this same list, so the rule for which states get bars is
        ' the same in every column.
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 60 in a 32-pixel cell gives 0.3*30, which comes to 9 pixels.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 12) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 12) / 8) * (script.FieldSideLength - 2)), 3)


          ' With energy and ammo within 200 and 8, every shape stays between x 1 and x side-2 and
          ' ends by row side-2, inside a square of FieldSideLength pixels.
          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 13).
  ''' </summary>
  Private Sub PictureBoxField1154_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1154.Paint
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 13)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 140 in a 40-pixel cell gives 0.7*38 = 26.6, which rounds to 27.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 13) / 200) * (script.FieldSideLength - 2)), 3)

        ' Ammo 7 in a 40-pixel cell gives 33.25, which rounds to 33, leaving 5 pixels of the track
        ' width without yellow.
        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 13) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 14).
  ''' </summary>
  Private Sub PictureBoxField1155_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1155.Paint
    ' Each handler runs whenever its own box repaints, independent of the other boxes in the row.
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 14)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 180 in a 40-pixel cell gives 0.9*38 = 34.2, which rounds to 34, leaving 4 pixels
        ' of maroon.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 14) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 14) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 15).
  ''' </summary>
  Private Sub PictureBoxField1156_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1156.Paint
    If script.MiniUnitInfoOn Then
      ' This is column 15 of row 38.
      Select Case script.FieldState(38, 15)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 40 in a 32-pixel cell gives 0.2*30, which comes to 6 pixels, one fifth of the
        ' 30-pixel track.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 15) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 15) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 16).
  ''' </summary>
  Private Sub PictureBoxField1157_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1157.Paint
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 16)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          ' In an 8-pixel cell the track starts at row 0, so the energy bar touches the top edge.
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 250 in a 40-pixel cell gives 1.25*38 = 47.5, which rounds to 48. That is wider
        ' than the 40-pixel cell, so the part past the edge is clipped.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 16) / 200) * (script.FieldSideLength - 2)), 3)

        ' Ammo 0 draws no yellow, so the image shows through on rows side-4 to side-2.
        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 16) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 17).
  ''' </summary>
  Private Sub PictureBoxField1158_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1158.Paint
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 17)
        ' States 16 through 19 form the only run of four consecutive listed values.
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 120 in a 48-pixel cell gives 0.6*46 = 27.6, which rounds to 28.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 17) / 200) * (script.FieldSideLength - 2)), 3)

        ' Ammo 5 in a 48-pixel cell gives 0.625*46 = 28.75, which rounds to 29.
        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 17) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 18).
  ''' </summary>
  Private Sub PictureBoxField1159_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1159.Paint
    ' Nothing is kept between paints, so a new Energy or Ammo value shows as soon as this box is
    ' redrawn.
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 18)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 10 in a 32-pixel cell gives 1.5, which rounds to even 2.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 18) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 18) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 19).
  ''' </summary>
  Private Sub PictureBoxField1160_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1160.Paint
    If script.MiniUnitInfoOn Then
      ' This is column 19 of row 38.
      Select Case script.FieldState(38, 19)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 190 in a 40-pixel cell gives 36.1, which rounds to 36, two pixels short of full.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 19) / 200) * (script.FieldSideLength - 2)), 3)

        ' Ammo 1 in a 32-pixel cell gives 30/8 = 3.75, which rounds to 4.
        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 19) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 20).
  ''' </summary>
  Private Sub PictureBoxField1161_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1161.Paint
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 20)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 70 in a 40-pixel cell gives 0.35*38 = 13.3, which rounds to 13.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 20) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 20) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          ' Yellow is filled directly on the picture at x 1, the same left edge as the energy bar
          ' and track above it.
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
  ''' <summary>
  ''' Same overlay as PictureBoxField1141_Paint, for cell (38, 21). This is the last column handled
  ''' in this row.
  ''' </summary>
  Private Sub PictureBoxField1162_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1162.Paint
    ' This handler closes the row at column 21. The box named in Handles and the cell indexes
    ' below must stay matched if boxes are renumbered.
    If script.MiniUnitInfoOn Then
      Select Case script.FieldState(38, 21)
        Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

          Dim rectangleEnergy As Rectangle, rectangleAmmo As Rectangle
          ' In a 2-pixel cell the track width is 0, so no maroon is painted.
          Dim rectangleEnergyBack As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)


        ' Energy 100 in a 32-pixel cell gives 15 pixels, half of the 30-pixel track.
        rectangleEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(38, 21) / 200) * (script.FieldSideLength - 2)), 3)

        rectangleAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(38, 21) / 8) * (script.FieldSideLength - 2)), 3)


          e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyBack)

          e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
          ' Ammo 6 in a 32-pixel cell gives 0.75*30 = 22.5, which rounds to even 22.
          e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)

      End Select
    End If
  End Sub
End Class
