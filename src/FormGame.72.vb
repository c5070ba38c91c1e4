' Draws small energy and ammo bars over single board cells of the game form, with one Paint
' handler per picture box for cells (34, 10) through (35, 1). Each handler only reads shared
' script state: the MiniUnitInfoOn switch, the cell's FieldState, and its Energy and Ammo values,
' all at the same index pair. When the switch is on and the cell holds one of twelve listed
' creature types, it fills a maroon track, a lime energy bar over it and a yellow ammo bar below,
' all sized from FieldSideLength. Option Strict Off is what lets the Double bar widths pass to the
' Integer Rectangle constructor without a cast.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Public Class FormGame
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Paints the small unit info for board cell (34, 10) over whatever this picture box has
	''' already drawn. In every handler here, the number in the control name equals first index × 30
	''' + second index + 1, so 1031 = 34 × 30 + 10 + 1. A copied handler must change the FieldState,
	''' Energy and Ammo indices together, or its bars will describe another cell.
	''' </summary>
	Private Sub PictureBoxField1031_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1031.Paint
		
		' The three rectangles are, in order, the energy track, the energy fill and the ammo fill.
		' Rectangle is a structure, so each variable starts as an empty rectangle at (0, 0) with
		' size 0 and needs no New until it is assigned below.
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		' While small unit info is off, nothing is added and the cell shows only its normal
		' picture.
		If script.MiniUnitInfoOn = True Then
			
			' The cell's content is read once per paint, so the bars follow whatever the board
			' holds when this box repaints. A Select picks the first Case that matches and never
			' runs a second, so the order of the Case lines below changes nothing.
			Select Case script.FieldState(34, 10)
				
				' The empty case bodies mean a match simply ends the Select, and execution goes on
				' to the drawing code. VB cases never fall through, so each creature type needs
				' its own line, and a type left out here gets no bars.
				Case Is = EnumSpiritTypes.BlueAttacker
				' "Case Is = value" is the same test as "Case value". Each line here only marks a
				' type as allowed to reach the drawing code.
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				' Transporters and their OnBase forms get the same two bars as attackers and
				' defenders, with the same scales for energy and ammo.
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				' Case Else catches every value not named above, including an empty cell and any
				' other member of EnumSpiritTypes. Such a cell leaves before any rectangle is
				' built. A type that should show bars needs a Case line in each of these handlers.
				Case Else
					' Exit Sub also skips the End If below, so neither the maroon track nor any
					' bar is painted and the cell keeps only the image the box already drew.
					Exit Sub
					
			End Select
			
			' This is the background track for the energy bar. x = 1 and width FieldSideLength - 2
			' leave one pixel free at each side, and y = FieldSideLength - 8 with height 3 covers
			' rows side-8 to side-6. With a side of 40 that is x 1 to 38 and rows 32 to 34.
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			' Energy is scaled so that 200 fills the whole track. "/" always divides as Double,
			' and with Option Strict Off the product is converted to Integer implicitly, rounding
			' to nearest with ties to even. For example, with a side of 40, energy 100 gives 0.5 ×
			' 38 = 19 pixels, and energy 0 gives width 0, so no lime shows.
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 10) / 200) * (script.FieldSideLength - 2), 3)
			' The ammo bar uses rows side-4 to side-2, leaving row side-5 as a gap between the
			' bars and the last row free. It is scaled so that 8 fills the full width. For
			' example, ammo 3 at side 40 gives 3 / 8 × 38 = 14.25, which becomes 14.
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 10) / 8) * (script.FieldSideLength - 2), 3)
			
			' The maroon track must be filled before the lime bar, because a later fill covers an
			' earlier one; swapping them would hide the energy bar. The ammo bar has no track of
			' its own and is drawn straight over the cell picture.
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			' The lime bar starts at the same x and y as the track and covers it from the left, so
			' the maroon left over shows the missing energy. At side 40 and energy 100 the lime
			' spans x 1 to 19 and maroon shows at x 20 to 38.
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			' The yellow fill has no background, so ammo 0 gives width 0 and nothing yellow
			' appears. Its rows do not overlap the energy rows, so it could be drawn before or
			' after them.
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 11): 34 × 30 + 11 + 1 = 1032.
	''' </summary>
	Private Sub PictureBoxField1032_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1032.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		' The switch is tested before FieldState is read, so with small unit info off the handler
		' reads no board arrays at all.
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 11)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			' A worked tie case: at side 40, energy 50 gives 50 / 200 × 38 = 9.5, and the tie goes
			' to the even neighbour, so the lime bar is 10 pixels wide.
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 11) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 11) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 12): 34 × 30 + 12 + 1 = 1033.
	''' </summary>
	Private Sub PictureBoxField1033_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1033.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			' Only the value at (34, 12) decides whether bars appear. A unit standing on any
			' neighbouring cell does not affect this box.
			Select Case script.FieldState(34, 12)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 12) / 200) * (script.FieldSideLength - 2), 3)
			' Ammo is rounded the same way as energy. At side 40, ammo 2 gives 2 / 8 × 38 = 9.5,
			' which becomes 10.
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 12) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 13): 34 × 30 + 13 + 1 = 1034.
	''' </summary>
	Private Sub PictureBoxField1034_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1034.Paint
		
		' These locals belong to one paint call only. Nothing is kept between repaints, so every
		' paint builds the bars again from the current values.
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 13)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 13) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 13) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			' The yellow fill is last, but since the ammo rows lie below the energy rows, moving
			' this line earlier would give the same picture.
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 14): 34 × 30 + 14 + 1 = 1035.
	''' </summary>
	Private Sub PictureBoxField1035_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1035.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			' Cell (34, 14) is tested against the same twelve types as every other handler here. A
			' type added to one handler but not to the others would show bars on some cells only.
			Select Case script.FieldState(34, 14)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			' With a side of 30, the track spans x 1 to 28 and rows 22 to 24, so it always sits
			' near the bottom edge whatever the cell size.
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			' At side 30 the usable width is 28, so energy 100 gives 100 / 200 × 28 = 14 pixels,
			' exactly half the track.
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 14) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 14) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 15): 34 × 30 + 15 + 1 = 1036.
	''' </summary>
	Private Sub PictureBoxField1036_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1036.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 15)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 15) / 200) * (script.FieldSideLength - 2), 3)
			' At side 30, ammo 4 gives 4 / 8 × 28 = 14. Because both bars share the same full
			' width, half ammo and half energy draw bars of equal length.
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 15) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 16): 34 × 30 + 16 + 1 = 1037.
	''' </summary>
	Private Sub PictureBoxField1037_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1037.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			' The Select runs only when the switch is on. With it off, the whole block, including
			' this read, is skipped.
			Select Case script.FieldState(34, 16)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			' Another tie: at side 40, energy 150 gives 0.75 × 38 = 28.5, which rounds to the even
			' value 28 rather than 29.
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 16) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 16) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 17): 34 × 30 + 17 + 1 = 1038.
	''' </summary>
	Private Sub PictureBoxField1038_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1038.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 17)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					' Leaving here happens after the box has painted its own image, because the
					' Paint event is raised as part of that painting. Only the bar overlay is left
					' out.
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 17) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 17) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 18): 34 × 30 + 18 + 1 = 1039.
	''' </summary>
	Private Sub PictureBoxField1039_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1039.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			' The index pair (34, 18) here must stay equal to the one used for Energy and Ammo
			' below. All three reads describe one cell.
			Select Case script.FieldState(34, 18)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			' Very small energy can vanish. At side 40, energy 1 gives 0.19, which rounds to 0,
			' while energy 3 gives 0.57, which rounds to 1 pixel.
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 18) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 18) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 19): 34 × 30 + 19 + 1 = 1040.
	''' </summary>
	Private Sub PictureBoxField1040_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1040.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 19)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 19) / 200) * (script.FieldSideLength - 2), 3)
			' At side 40, ammo 1 gives 4.75, which becomes 5, and ammo 7 gives 33.25, which
			' becomes 33. Each round of ammo adds about 4.75 pixels.
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 19) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 20): 34 × 30 + 20 + 1 = 1041.
	''' </summary>
	Private Sub PictureBoxField1041_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1041.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		' The switch is read each time this box paints. Changing it shows up here only when the
		' box is painted again.
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 20)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 20) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 20) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 21): 34 × 30 + 21 + 1 = 1042.
	''' </summary>
	Private Sub PictureBoxField1042_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1042.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 21)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			' FieldSideLength must be at least 8 for the energy rows to start inside the box. At
			' side 8 the energy rows are 0 to 2, the ammo rows 4 to 6, and both bars are at most 6
			' pixels wide.
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 21) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 21) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 22): 34 × 30 + 22 + 1 = 1043.
	''' </summary>
	Private Sub PictureBoxField1043_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1043.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 22)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 22) / 200) * (script.FieldSideLength - 2), 3)
			' The Double width goes through an implicit conversion to Integer. A product beyond
			' the Integer range makes that conversion throw OverflowException during painting.
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 22) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 23): 34 × 30 + 23 + 1 = 1044.
	''' </summary>
	Private Sub PictureBoxField1044_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1044.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 23)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			' The track width depends only on FieldSideLength, never on the unit. It marks where
			' energy 200 would end, so a fuller lime bar always reads against the same scale.
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 23) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 23) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 24): 34 × 30 + 24 + 1 = 1045.
	''' </summary>
	Private Sub PictureBoxField1045_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1045.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 24)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				' Blue transporters and their on-base form pass this test in the same way as
				' fighting units.
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 24) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 24) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 25): 34 × 30 + 25 + 1 = 1046.
	''' </summary>
	Private Sub PictureBoxField1046_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1046.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 25)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 25) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 25) / 8) * (script.FieldSideLength - 2), 3)
			
			' Brushes.Maroon, Lime and Yellow are shared brushes from the Brushes class and are
			' not created here, so the handler has nothing to dispose.
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 26): 34 × 30 + 26 + 1 = 1047.
	''' </summary>
	Private Sub PictureBoxField1047_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1047.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 26)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			' At side 40, energy 200 gives 200 / 200 × 38 = 38, and the lime bar covers the maroon
			' track exactly, so no maroon shows.
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 26) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 26) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 27): 34 × 30 + 27 + 1 = 1048.
	''' </summary>
	Private Sub PictureBoxField1048_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1048.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 27)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 27) / 200) * (script.FieldSideLength - 2), 3)
			' At side 40, ammo 8 fills all 38 pixels, and ammo 6 gives 28.5, which rounds to 28.
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 27) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 28): 34 × 30 + 28 + 1 = 1049.
	''' </summary>
	Private Sub PictureBoxField1049_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1049.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 28)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			' With a side of 20, the width is 18 and the energy rows are 12 to 14. Energy 100
			' there gives 9 pixels.
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 28) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 28) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (34, 29), the highest second index used
	''' here: 34 × 30 + 29 + 1 = 1050.
	''' </summary>
	Private Sub PictureBoxField1050_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1050.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			Select Case script.FieldState(34, 29)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(34, 29) / 200) * (script.FieldSideLength - 2), 3)
			' At side 20, ammo 5 gives 5 / 8 × 18 = 11.25, which becomes 11. The ammo rows at that
			' side are 16 to 18.
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(34, 29) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (35, 0). After 29 the second index wraps to
	''' 0 and the first steps from 34 to 35, keeping 35 × 30 + 0 + 1 = 1051.
	''' </summary>
	Private Sub PictureBoxField1051_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1051.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			' This handler reads the first cell of row 35. Its Energy and Ammo reads below use the
			' same (35, 0) pair.
			Select Case script.FieldState(35, 0)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			' e.Graphics uses the picture box's own coordinates. (1, side - 8) is therefore inside
			' this cell wherever the box sits on the form, and anything past the box edge is
			' clipped.
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(35, 0) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(35, 0) / 8) * (script.FieldSideLength - 2), 3)
			
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same bars as PictureBoxField1031_Paint, for cell (35, 1): 35 × 30 + 1 + 1 = 1052.
	''' </summary>
	Private Sub PictureBoxField1052_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1052.Paint
		
		Dim TheRectangle As Rectangle
		Dim TheRectangle2 As Rectangle
		Dim TheRectangle3 As Rectangle
		
		If script.MiniUnitInfoOn = True Then
			
			' The value read at (35, 1) alone decides whether this box gets bars, as in every
			' other handler here.
			Select Case script.FieldState(35, 1)
				
				Case Is = EnumSpiritTypes.BlueAttacker
				Case Is = EnumSpiritTypes.BlueDefender
				Case Is = EnumSpiritTypes.BlueAttackerOnBase
				Case Is = EnumSpiritTypes.BlueDefenderOnBase
				Case Is = EnumSpiritTypes.RedAttacker
				Case Is = EnumSpiritTypes.RedDefender
				Case Is = EnumSpiritTypes.RedAttackerOnBase
				Case Is = EnumSpiritTypes.RedDefenderOnBase
				Case Is = EnumSpiritTypes.BlueTransporter
				Case Is = EnumSpiritTypes.BlueTransporterOnBase
				Case Is = EnumSpiritTypes.RedTransporter
				Case Is = EnumSpiritTypes.RedTransporterOnBase
				Case Else
					Exit Sub
					
			End Select
			
			TheRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
			TheRectangle2 = New Rectangle(1, script.FieldSideLength - 8, (script.Energy(35, 1) / 200) * (script.FieldSideLength - 2), 3)
			TheRectangle3 = New Rectangle(1, script.FieldSideLength - 4, (script.Ammo(35, 1) / 8) * (script.FieldSideLength - 2), 3)
			
			' The Graphics object comes from the paint event and is used only during this call.
			' The three fills end the overlay, and the bars stay until the box is painted again.
			e.Graphics.FillRectangle(Brushes.Maroon, TheRectangle)
			e.Graphics.FillRectangle(Brushes.Lime, TheRectangle2)
			e.Graphics.FillRectangle(Brushes.Yellow, TheRectangle3)
			
		End If
		
	End Sub

End Class
