' Paint handlers that overlay small status bars on one run of field picture boxes. Each handler is
' bound to one cell in row 51 of the shared FieldState, Energy and Ammo arrays, columns 6 through
' 27 in order. WinForms raises Paint whenever a box redraws, and the handler reads MiniUnitInfoOn
' and the arrays at that moment, so the bars show the values current at repaint. Every handler
' runs the same steps: check the overlay switch, test the cell state against a fixed list, then
' fill a maroon backdrop, a lime energy bar scaled to 200 and a yellow ammo bar scaled to 8.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form
	
	'PictureBoxField1537のPaintイベントハンドラ
	Private Sub PictureBoxField1537_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1537.Paint
		' The overlay is drawn only while MiniUnitInfoOn is True; otherwise this handler adds
		' nothing to the box's own image.
		If MiniUnitInfoOn = True Then
			' This box reflects cell (51, 6). A state outside the list below falls through the
			' Select and draws no bars, so states such as 0, 3, 6, 9 and 12 to 15 get no overlay.
			Select Case FieldState(51, 6)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					' The backdrop spans the full width minus a one-pixel margin on each side and
					' starts 8 pixels above the bottom edge. With FieldSideLength 32 it is the
					' rectangle at (1, 24), 30 wide and 3 tall, covering rows 24 to 26.
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					' The "/" operator yields a Double, so the ratio is not truncated before
					' scaling, and CInt then rounds half to even. For example, Energy 50 at side
					' 32 gives 0.25 * 30 = 7.5, which becomes 8. Energy 200 fills the backdrop
					' exactly, and 0 gives a zero-width bar.
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 6) / 200) * (FieldSideLength - 2)), 3)
					' The ammo bar starts 4 pixels above the bottom, leaving one blank row under
					' the energy bar. With side 32 and Ammo 4 it is 4 / 8 * 30 = 15 pixels wide,
					' on rows 28 to 30.
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 6) / 8) * (FieldSideLength - 2)), 3)
					' The maroon backdrop has to be filled first; painting it after the lime bar
					' would cover the current energy.
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1538のPaintイベントハンドラ
	Private Sub PictureBoxField1538_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1538.Paint
		If MiniUnitInfoOn = True Then
			' This handler follows the same steps for cell (51, 7). The overlay depends only on
			' the state value, whatever Energy and Ammo hold.
			Select Case FieldState(51, 7)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					' Energy 150 at side 32 gives 0.75 * 30 = 22.5, which CInt rounds to the even
					' 22.
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 7) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 7) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1539のPaintイベントハンドラ
	Private Sub PictureBoxField1539_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1539.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 8). The Case list holds twelve state values, and only those produce
			' bars.
			Select Case FieldState(51, 8)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 8) / 200) * (FieldSideLength - 2)), 3)
					' Ammo 8 fills the full 30 pixels at side 32, while Ammo 1 gives 30 / 8 =
					' 3.75, rounded to 4.
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 8) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1540のPaintイベントハンドラ
	Private Sub PictureBoxField1540_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1540.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 9).
			Select Case FieldState(51, 9)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					' Energy 30 at side 32 gives 0.15 * 30 = 4.5, which rounds half to even and
					' becomes 4, not 5.
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 9) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 9) / 8) * (FieldSideLength - 2)), 3)
					' Brushes.Maroon, Lime and Yellow are shared stock brushes from
					' System.Drawing, so nothing is created or disposed on each paint.
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1541のPaintイベントハンドラ
	Private Sub PictureBoxField1541_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1541.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 10).
			Select Case FieldState(51, 10)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					' Every coordinate comes from the current FieldSideLength, so the bars rescale
					' with the cell size. With side 40 the backdrop is 38 wide at y 32.
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					' With side 40, Energy 100 gives 0.5 * 38 = 19 pixels.
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 10) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 10) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1542のPaintイベントハンドラ
	Private Sub PictureBoxField1542_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1542.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 11).
			Select Case FieldState(51, 11)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 11) / 200) * (FieldSideLength - 2)), 3)
					' With side 40, Ammo 5 gives 5 / 8 * 38 = 23.75, which rounds to 24.
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 11) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1543のPaintイベントハンドラ
	Private Sub PictureBoxField1543_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1543.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 12).
			Select Case FieldState(51, 12)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					' The rectangles are local structures built fresh on each call, so no geometry
					' carries over between paints.
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 12) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 12) / 8) * (FieldSideLength - 2)), 3)
					' Coordinates are relative to this picture box's own top-left corner, not the
					' form's.
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1544のPaintイベントハンドラ
	Private Sub PictureBoxField1544_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1544.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 13).
			Select Case FieldState(51, 13)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					' Energy 1 at side 32 gives 0.005 * 30 = 0.15, which rounds to 0, so very low
					' energy shows no lime.
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 13) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 13) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1545のPaintイベントハンドラ
	Private Sub PictureBoxField1545_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1545.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 14).
			Select Case FieldState(51, 14)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 14) / 200) * (FieldSideLength - 2)), 3)
					' Ammo 2 at side 32 gives 7.5, which rounds to the even 8.
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 14) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1546のPaintイベントハンドラ
	Private Sub PictureBoxField1546_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1546.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 15).
			Select Case FieldState(51, 15)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					' With side 24 the backdrop is 22 wide at y 16, and Energy 120 gives 0.6 * 22
					' = 13.2, which rounds to 13.
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 15) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 15) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1547のPaintイベントハンドラ
	Private Sub PictureBoxField1547_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1547.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 16).
			Select Case FieldState(51, 16)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 16) / 200) * (FieldSideLength - 2)), 3)
					' Ammo 3 at side 32 gives 11.25, which rounds to 11.
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 16) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1548のPaintイベントハンドラ
	Private Sub PictureBoxField1548_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1548.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 17).
			Select Case FieldState(51, 17)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					' The two bars take rows S-8 to S-6 and S-4 to S-2 for side S, so the gap row
					' S-5 and the bottom row S-1 keep the box's own image.
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 17) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 17) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1549のPaintイベントハンドラ
	Private Sub PictureBoxField1549_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1549.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 18).
			Select Case FieldState(51, 18)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 18) / 200) * (FieldSideLength - 2)), 3)
					' Ammo 6 at side 32 gives 22.5, which rounds to the even 22.
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 18) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1550のPaintイベントハンドラ
	Private Sub PictureBoxField1550_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1550.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 19).
			Select Case FieldState(51, 19)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					' The backdrop is drawn at full width whatever the energy value, so the maroon
					' part left of the lime shows the missing share of 200.
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 19) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 19) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1551のPaintイベントハンドラ
	Private Sub PictureBoxField1551_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1551.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 20).
			Select Case FieldState(51, 20)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					' Energy 10 at side 32 gives 1.5, which rounds to 2.
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 20) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 20) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1552のPaintイベントハンドラ
	Private Sub PictureBoxField1552_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1552.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 21).
			Select Case FieldState(51, 21)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 21) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 21) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					' The yellow bar has no backdrop of its own, so the box image shows through
					' where ammo is missing.
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1553のPaintイベントハンドラ
	Private Sub PictureBoxField1553_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1553.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 22).
			Select Case FieldState(51, 22)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					' Energy 180 at side 32 gives 0.9 * 30 = 27 pixels, leaving 3 maroon pixels
					' visible.
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 22) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 22) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1554のPaintイベントハンドラ
	Private Sub PictureBoxField1554_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1554.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 23).
			Select Case FieldState(51, 23)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 23) / 200) * (FieldSideLength - 2)), 3)
					' Ammo 7 at side 32 gives 26.25, which rounds to 26.
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 23) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1555のPaintイベントハンドラ
	Private Sub PictureBoxField1555_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1555.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 24).
			Select Case FieldState(51, 24)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					' Energy 70 at side 32 gives 10.5, which rounds to the even 10.
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 24) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 24) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1556のPaintイベントハンドラ
	Private Sub PictureBoxField1556_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1556.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 25).
			Select Case FieldState(51, 25)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 25) / 200) * (FieldSideLength - 2)), 3)
					' Ammo 0 gives a zero-width yellow bar, so only the energy bar remains.
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 25) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1557のPaintイベントハンドラ
	Private Sub PictureBoxField1557_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1557.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 26).
			Select Case FieldState(51, 26)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					' Energy 190 at side 32 gives 28.5, which rounds to the even 28.
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 26) / 200) * (FieldSideLength - 2)), 3)
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 26) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
	'PictureBoxField1558のPaintイベントハンドラ
	Private Sub PictureBoxField1558_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1558.Paint
		If MiniUnitInfoOn = True Then
			' Reads cell (51, 27), the last column this run of handlers covers.
			Select Case FieldState(51, 27)
				Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
					Dim EnergyBar1, EnergyBar2, AmmoBar As Rectangle
					EnergyBar1 = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
					EnergyBar2 = New Rectangle(1, FieldSideLength - 8, CInt((Energy(51, 27) / 200) * (FieldSideLength - 2)), 3)
					' Ammo 4 at side 24 gives 0.5 * 22 = 11 pixels, on rows 20 to 22.
					AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt((Ammo(51, 27) / 8) * (FieldSideLength - 2)), 3)
					e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar1)
					e.Graphics.FillRectangle(Brushes.Lime, EnergyBar2)
					e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
			End Select
		End If
	End Sub
End Class
