' Draws energy and ammo bars over the pictures of one column of field squares, each through the
' Paint handler of that square's own PictureBox. The squares are those with first index 10 and
' second index 4 to 25. Every handler reads the same form-wide values, MiniUnitInfoOn and
' FieldSideLength, along with its square's entries in FieldState, Energy and Ammo. It then paints
' onto the Graphics that the event passes in. The handlers keep no state of their own and do not
' call one another, so the order in which they run does not matter.
Partial Public Class FormGame
	Inherits Form

	''' <summary>
	''' Paints the mini bars on square (10, 4). The Paint event is raised after the PictureBox has
	''' drawn its own image, so the bars lie on top of the unit picture. The flag and the Energy,
	''' Ammo and FieldState arrays are read only when the square repaints, so a change to them shows
	''' only after the square is invalidated.
	''' </summary>
	Private Sub PictureBoxField305_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField305.Paint
		' With the option off the handler draws nothing, and the square stays as the PictureBox
		' drew it.
		If MiniUnitInfoOn = True Then
			' The Select evaluates FieldState(10, 4) once and compares it with each listed value
			' in turn. The first index is 10 in every handler of this column, and only the second
			' index changes from square to square.
			Select Case FieldState(10, 4)
				' Only these FieldState values get bars. For any other value no branch matches,
				' and the square keeps just its image.
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					' The rectangles are structures local to one paint call, and nothing is kept
					' between repaints.
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					' Both bars start at x = 1 and span FieldSideLength - 2, leaving one pixel
					' free at each side. With FieldSideLength 40, the energy rows are 32 to 34,
					' row 35 is a gap, the ammo rows are 36 to 38, and row 39 stays free.
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					' Energy 200 fills the whole frame. The / operator divides in Double, so
					' nothing is cut off before CInt, which rounds half to even. With
					' FieldSideLength 40 the track is 38 pixels: energy 100 gives 19, and energy
					' 150 gives 28.5, which is drawn as 28.
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 4) / 200 * (FieldSideLength - 2)), 3)
					' Ammo 8 fills the same 38-pixel track as the energy bar, so ammo 4 gives 19
					' pixels with FieldSideLength 40. This bar has no frame, so at zero ammo the
					' width is 0 and nothing shows in this row.
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 4) / 8 * (FieldSideLength - 2)), 3)
					' The frame is filled before the energy bar, so the lime bar covers the
					' frame's left part and the maroon left over shows the missing energy. Drawn
					' the other way round, the frame would hide the energy bar.
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					' At Energy 0 the width is 0, this fill draws nothing, and the whole frame
					' shows maroon. Energy over 200 gives a lime bar wider than the frame,
					' reaching past its right end.
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					' The Brushes objects are shared by the framework, so they are used here
					' without being created or disposed.
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' This draws the same bars as PictureBoxField305_Paint, for square (10, 5). Handlers
	''' PictureBoxField305 to PictureBoxField326 cover squares (10, 4) to (10, 25). The second index
	''' is the number in the control name minus 301, so 326 - 301 = 25. A change to the bar layout,
	''' to the scales 200 and 8, or to the FieldState list has to be made in every one of these
	''' handlers, or the squares will differ.
	''' </summary>
	Private Sub PictureBoxField306_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField306.Paint
		If MiniUnitInfoOn = True Then
			' FieldState values left out of the list, such as 0, 3, 6, 9 and 12 to 15, find no
			' Case Else. Those squares show no bars even when Energy or Ammo hold numbers.
			Select Case FieldState(10, 5)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 5) / 200 * (FieldSideLength - 2)), 3)
					' One unit of ammo is worth 38 / 8 = 4.75 pixels at FieldSideLength 40, so
					' ammo 1 draws 5 pixels and ammo 8 reaches the full 38.
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 5) / 8 * (FieldSideLength - 2)), 3)
					' The frame width does not depend on Energy, so the maroon strip spans the
					' same track for every unit that gets bars.
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 6), as 307 - 301 = 6. Energy 50 gives 50 / 200 * 38 = 9.5 at
	''' FieldSideLength 40, and CInt rounds that half to the even 10, not down to 9.
	''' </summary>
	Private Sub PictureBoxField307_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField307.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 6)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 6) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 6) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 7). With FieldSideLength 40, energy 10 gives 1.9 and draws 2 pixels of
	''' lime, and ammo 3 gives 14.25 and draws 14 pixels of yellow.
	''' </summary>
	Private Sub PictureBoxField308_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField308.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 7)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 7) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 7) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 8). At FieldSideLength 32 the track is 30 pixels: energy fills rows 24 to
	''' 26, row 27 is the gap, ammo fills rows 28 to 30, and row 31 stays free. Energy 100 draws 15
	''' pixels there.
	''' </summary>
	Private Sub PictureBoxField309_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField309.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 8)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 8) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 8) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 9). Ammo 6 at FieldSideLength 40 gives 28.5, which CInt rounds to the
	''' even 28. The bar is one pixel shorter than the 29 that rounding half up would give.
	''' </summary>
	Private Sub PictureBoxField310_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField310.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 9)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 9) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 9) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 10), the one square of this column whose two indices are equal; its list
	''' and scales match those of the other handlers. At FieldSideLength 40, energy 120 gives 22.8
	''' and draws 23 pixels.
	''' </summary>
	Private Sub PictureBoxField311_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField311.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 10)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 10) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 10) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 11). Energy 1 gives 0.19 pixels at FieldSideLength 40, which CInt makes
	''' 0. A unit this low shows a frame that is all maroon, the same as one at energy 0.
	''' </summary>
	Private Sub PictureBoxField312_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField312.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 11)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 11) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 11) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 12). At FieldSideLength 40, energy 2 gives 0.38 and still draws nothing,
	''' while energy 3 gives 0.57 and draws one pixel, the first value at which any lime shows.
	''' </summary>
	Private Sub PictureBoxField313_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField313.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 12)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 12) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 12) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 13). Ammo 0 gives width 0, so the ammo row keeps what the picture drew,
	''' while ammo 8 gives the full 38 pixels at FieldSideLength 40.
	''' </summary>
	Private Sub PictureBoxField314_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField314.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 13)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 13) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 13) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 14). Energy 199 gives 37.81 at FieldSideLength 40, which rounds to 38, so
	''' on this square it looks the same as energy 200.
	''' </summary>
	Private Sub PictureBoxField315_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField315.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 14)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 14) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 14) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 15). Energy 250 at FieldSideLength 40 gives 47.5 and a width of 48, so
	''' the lime runs from x = 1 past the frame's end. Any part beyond the PictureBox's own edge is
	''' clipped by the control's Graphics and not shown.
	''' </summary>
	Private Sub PictureBoxField316_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField316.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 15)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 15) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 15) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 16). At FieldSideLength 48 the track is 46 pixels, energy takes rows 40
	''' to 42 and ammo takes rows 44 to 46. Energy 100 draws 23 pixels.
	''' </summary>
	Private Sub PictureBoxField317_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField317.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 16)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 16) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 16) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 17). Ammo 2 at FieldSideLength 40 gives 9.5, which CInt rounds to the
	''' even 10.
	''' </summary>
	Private Sub PictureBoxField318_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField318.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 17)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 17) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 17) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 18). The Handles clause names the control, so renaming or removing
	''' PictureBoxField319 on the form means changing this line as well, or the project no longer
	''' compiles.
	''' </summary>
	Private Sub PictureBoxField319_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField319.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 18)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 18) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 18) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 19). Energy 150 at FieldSideLength 32 gives 150 / 200 * 30 = 22.5, which
	''' is drawn as 22 after rounding to even.
	''' </summary>
	Private Sub PictureBoxField320_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField320.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 19)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 19) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 19) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 20). Both bars are anchored at x = 1 and grow to the right. A falling
	''' value shortens them from the right end, while the maroon left over grows.
	''' </summary>
	Private Sub PictureBoxField321_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField321.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 20)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 20) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 20) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 21). Every rectangle is 3 pixels high and the ammo bar starts 4 pixels
	''' above the bottom, so at FieldSideLength 40 it begins at row 36.
	''' </summary>
	Private Sub PictureBoxField322_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField322.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 21)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 21) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 21) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 22). At FieldSideLength 40, energy 75 gives 14.25 and draws 14 pixels,
	''' and ammo 5 gives 23.75 and draws 24.
	''' </summary>
	Private Sub PictureBoxField323_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField323.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 22)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 22) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 22) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 23). At FieldSideLength 40, energy 25 gives 4.75 and draws 5 pixels, and
	''' ammo 7 gives 33.25 and draws 33.
	''' </summary>
	Private Sub PictureBoxField324_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField324.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 23)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 23) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 23) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 24). The ammo rows do not touch the energy rows, so the yellow fill could
	''' come before or after the other two without changing the picture.
	''' </summary>
	Private Sub PictureBoxField325_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField325.Paint
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 24)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 24) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 24) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

	''' <summary>
	''' Paints square (10, 25), as 326 - 301 = 25, the last square of this run. At FieldSideLength
	''' 40, energy 180 gives 34.2 and draws 34 pixels, and ammo 8 draws the full 38.
	''' </summary>
	Private Sub PictureBoxField326_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField326.Paint
		' With the option off, none of the arrays is read, so this square's FieldState, Energy and
		' Ammo entries have no effect on what is shown.
		If MiniUnitInfoOn = True Then
			Select Case FieldState(10, 25)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim RectangleMiniEnergyFrame, RectangleMiniEnergy, RectangleMiniAmmo As Rectangle
					RectangleMiniEnergyFrame = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					RectangleMiniEnergy = New Rectangle(1, FieldSideLength - 8, CInt(Energy(10, 25) / 200 * (FieldSideLength - 2)), 3)
					RectangleMiniAmmo = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(10, 25) / 8 * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, RectangleMiniEnergyFrame)
					e.Graphics.FillRectangle(Brushes.Lime, RectangleMiniEnergy)
					e.Graphics.FillRectangle(Brushes.Yellow, RectangleMiniAmmo)
			End Select
		End If
	End Sub

End Class
