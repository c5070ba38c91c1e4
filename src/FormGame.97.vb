' Draws small status bars over single grid cells of the game form, with one Paint handler per
' picture box, for the cells from row 52 column 20 through row 53 column 11. Each handler reads
' the shared script object's MiniUnitInfoOn switch, the cell's FieldState code and its Energy and
' Ammo values at paint time, so the bars change only when the box repaints. The box number equals
' row times 30 plus column plus one, e.g. 1591 = 53*30+0+1, which is why row 53 restarts at column
' 0. Every handler draws in the same order: a maroon full-width track, a lime energy fill over it,
' then a yellow ammo strip below.
Option Strict Off
Option Explicit On

Partial Public Class FormGame
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Handles wires this method to box 1581's Paint event, and the box maps to cell (52, 20)
	''' because 52*30+20+1 = 1581.
	''' </summary>
	Private Sub PictureBoxField1581_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1581.Paint
		' With lets the fill calls below reach eventArgs.Graphics, the surface the framework hands
		' out for this paint pass, as .Graphics.
		With eventArgs
			' When the mini info switch is off, nothing is drawn and the box shows only what it
			' painted itself.
			If script.MiniUnitInfoOn Then
				' Only the twelve listed state codes get bars; any other code, including 0, 3, 6,
				' 9 and 12 to 15, leaves the cell undrawn.
				Select Case script.FieldState(52, 20)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						' The track spans x 1 to FieldSideLength-2, leaving one pixel free at each
						' side; with a side of 40 it starts at y 32 and is 38 wide and 3 tall.
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						' Energy is scaled against 200 over the track width; the / operator
						' divides as Double, so integer energies are not truncated to zero. Side
						' 40 and energy 100 give 100/200*38 = 19 pixels.
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(52, 20) / 200 * (script.FieldSideLength - 2)), 3)
						' Ammo is scaled against 8 on a second row starting at side-4, which
						' leaves one blank pixel row between the bars and one below. Side 40 and
						' ammo 3 give 3/8*38 = 14.25, which CInt rounds to 14.
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(52, 20) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						' Lime must be drawn after maroon so it covers the filled part of the
						' track; the maroon left visible to its right shows the energy missing
						' from 200.
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						' The ammo strip has no backing track, so with zero ammo its width is 0
						' and no yellow appears.
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1582 reads cell (52, 21), one column on from 1581, so 52*30+21+1 = 1582.
	''' </summary>
	Private Sub PictureBoxField1582_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1582.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(52, 21)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						' CInt rounds to the nearest integer, with halves going to the even
						' number; side 42 and energy 50 give 50/200*40 = 10 exactly.
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(52, 21) / 200 * (script.FieldSideLength - 2)), 3)
						' Side 42 makes the track 40 wide, so each unit of ammo adds exactly 40/8
						' = 5 pixels.
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(52, 21) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1583 reads cell (52, 22); the Handles clause needs a WithEvents field named
	''' PictureBoxField1583 on this form.
	''' </summary>
	Private Sub PictureBoxField1583_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1583.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				' FieldState is read once per paint, and the Energy and Ammo reads below use the
				' same (52, 22) indices, so all three values come from one cell.
				Select Case script.FieldState(52, 22)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(52, 22) / 200 * (script.FieldSideLength - 2)), 3)
						' Side 22 and ammo 1 give 1/8*20 = 2.5, which CInt rounds to the even 2,
						' while ammo 3 gives 7.5, rounding to 8.
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(52, 22) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1584 reads cell (52, 23).
	''' </summary>
	Private Sub PictureBoxField1584_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1584.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(52, 23)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						' The track is drawn at full width whatever the energy, so an energy of 0
						' leaves a solid maroon bar.
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						' Energy of 200 fills the whole track, since 200/200*(side-2) equals the
						' track width exactly.
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(52, 23) / 200 * (script.FieldSideLength - 2)), 3)
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(52, 23) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1585 reads cell (52, 24).
	''' </summary>
	Private Sub PictureBoxField1585_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1585.Paint
		With eventArgs
			' MiniUnitInfoOn is checked before FieldState, so when the switch is off no array is
			' read at all.
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(52, 24)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(52, 24) / 200 * (script.FieldSideLength - 2)), 3)
						' Ammo of 8 gives 8/8*(side-2), a strip exactly as wide as the energy
						' track above it.
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(52, 24) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1586 reads cell (52, 25).
	''' </summary>
	Private Sub PictureBoxField1586_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1586.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(52, 25)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						' Each rectangle is built fresh on every paint pass, so a change to
						' FieldSideLength takes effect the next time the box repaints.
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(52, 25) / 200 * (script.FieldSideLength - 2)), 3)
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(52, 25) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						' Brushes.Lime is a shared stock brush, so none of these fills creates or
						' disposes a brush.
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1587 reads cell (52, 26).
	''' </summary>
	Private Sub PictureBoxField1587_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1587.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(52, 26)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						' Side 32 and energy 150 give 150/200*30 = 22.5, which CInt rounds to the
						' even 22.
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(52, 26) / 200 * (script.FieldSideLength - 2)), 3)
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(52, 26) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						' Yellow is drawn last, but its row starts at side-4 while the energy rows
						' end at side-6, so it overlaps neither.
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1588 reads cell (52, 27).
	''' </summary>
	Private Sub PictureBoxField1588_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1588.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				' Each Case value is an equality test with no Case Else, so a code missing from
				' the list, such as 3, falls through and draws nothing.
				Select Case script.FieldState(52, 27)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						' Side 20 and energy 40 give 40/200*18 = 3.6, rounded to 4.
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(52, 27) / 200 * (script.FieldSideLength - 2)), 3)
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(52, 27) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1589 reads cell (52, 28).
	''' </summary>
	Private Sub PictureBoxField1589_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1589.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(52, 28)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						' The height of 3 for both bars is fixed and does not scale with
						' FieldSideLength, so only bar widths and vertical placement follow the
						' cell size.
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(52, 28) / 200 * (script.FieldSideLength - 2)), 3)
						' Side 36 and ammo 5 give 5/8*34 = 21.25, rounded to 21.
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(52, 28) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1590 reads cell (52, 29), the last column of row 52 in this mapping; the next box wraps
	''' to row 53.
	''' </summary>
	Private Sub PictureBoxField1590_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1590.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(52, 29)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						' Side 40 and energy 199 give 199/200*38 = 37.81, rounded to 38, so nearly
						' full energy can draw as a full bar.
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(52, 29) / 200 * (script.FieldSideLength - 2)), 3)
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(52, 29) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1591 reads cell (53, 0), because 53*30+0+1 = 1591 starts the next row.
	''' </summary>
	Private Sub PictureBoxField1591_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1591.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				' Same twelve state codes as the row 52 handlers; changing which states show bars
				' means editing every handler alike.
				Select Case script.FieldState(53, 0)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 0) / 200 * (script.FieldSideLength - 2)), 3)
						' Side 24 and ammo 6 give 6/8*22 = 16.5, which rounds to the even 16.
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 0) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1592 reads cell (53, 1).
	''' </summary>
	Private Sub PictureBoxField1592_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1592.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(53, 1)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						' posbar and overallbar share the origin (1, side-8), so the lime fill
						' always starts at the track's left edge and grows to the right.
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 1) / 200 * (script.FieldSideLength - 2)), 3)
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 1) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						' The fills use the box's own client coordinates, so the bars sit at the
						' same spot in every cell wherever the box is on the form.
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1593 reads cell (53, 2).
	''' </summary>
	Private Sub PictureBoxField1593_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1593.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(53, 2)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						' Side 40 and energy 10 give 10/200*38 = 1.9, rounded to 2 pixels.
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 2) / 200 * (script.FieldSideLength - 2)), 3)
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 2) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1594 reads cell (53, 3).
	''' </summary>
	Private Sub PictureBoxField1594_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1594.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(53, 3)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 3) / 200 * (script.FieldSideLength - 2)), 3)
						' Side 40 and ammo 1 give 1/8*38 = 4.75, rounded to 5.
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 3) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1595 reads cell (53, 4).
	''' </summary>
	Private Sub PictureBoxField1595_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1595.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(53, 4)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						' Side 40 and energy 1 give 1/200*38 = 0.19, which rounds to 0, so very
						' low energy shows no lime at all.
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 4) / 200 * (script.FieldSideLength - 2)), 3)
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 4) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1596 reads cell (53, 5).
	''' </summary>
	Private Sub PictureBoxField1596_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1596.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(53, 5)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 5) / 200 * (script.FieldSideLength - 2)), 3)
						' Side 40 and ammo 7 give 7/8*38 = 33.25, rounded to 33.
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 5) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1597 reads cell (53, 6).
	''' </summary>
	Private Sub PictureBoxField1597_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1597.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(53, 6)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						' Side 50 and energy 75 give 75/200*48 = 18 exactly.
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 6) / 200 * (script.FieldSideLength - 2)), 3)
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 6) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1598 reads cell (53, 7).
	''' </summary>
	Private Sub PictureBoxField1598_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1598.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(53, 7)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 7) / 200 * (script.FieldSideLength - 2)), 3)
						' Side 50 and ammo 2 give 2/8*48 = 12 exactly.
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 7) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1599 reads cell (53, 8).
	''' </summary>
	Private Sub PictureBoxField1599_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1599.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(53, 8)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						' Side 30 and energy 120 give 120/200*28 = 16.8, rounded to 17.
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 8) / 200 * (script.FieldSideLength - 2)), 3)
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 8) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1600 reads cell (53, 9), since 53*30+9+1 = 1600.
	''' </summary>
	Private Sub PictureBoxField1600_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1600.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(53, 9)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 9) / 200 * (script.FieldSideLength - 2)), 3)
						' Side 30 and ammo 4 give 4/8*28 = 14, half the track.
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 9) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1601 reads cell (53, 10).
	''' </summary>
	Private Sub PictureBoxField1601_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1601.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(53, 10)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						' Side 26 and energy 25 give 25/200*24 = 3 exactly.
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 10) / 200 * (script.FieldSideLength - 2)), 3)
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 10) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
	''' <summary>
	''' Box 1602 reads cell (53, 11), the last cell handled here.
	''' </summary>
	Private Sub PictureBoxField1602_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1602.Paint
		With eventArgs
			If script.MiniUnitInfoOn Then
				Select Case script.FieldState(53, 11)
					Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
						Dim posbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
						Dim overallbar As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(53, 11) / 200 * (script.FieldSideLength - 2)), 3)
						' Side 26 and ammo 8 give 8/8*24 = 24, the full track width.
						Dim barunder As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(53, 11) / 8 * (script.FieldSideLength - 2)), 3)
						'Create rectangles as necessary
						.Graphics.FillRectangle(Brushes.Maroon, posbar) 'un-Energy
						' Every handler draws maroon, then lime, then yellow; swapping the first
						' two would hide the energy fill under the track.
						.Graphics.FillRectangle(Brushes.Lime, overallbar) 'Energy
						.Graphics.FillRectangle(Brushes.Yellow, barunder) 'ammo
				End Select
			End If
		End With
	End Sub
End Class
