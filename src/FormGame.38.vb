' Draws small energy and ammo bars over single tiles of the game field, with one Paint handler per
' PictureBox. Each handler reads shared state from script: the MiniUnitInfoOn switch, the
' FieldState code of its own cell, and that cell's Energy and Ammo values, which it scales against
' FieldSideLength. Controls map to cells by number, so PictureBoxFieldN shows cell ((N - 1) \ 30,
' (N - 1) Mod 30). Here 283 through 300 cover row 9, columns 12 to 29, and 301 through 304 begin
' row 10. The handlers only read script state and never write it, so they work in any order
' whenever Windows Forms repaints a box.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

''' <summary>
''' Paints the tile for cell (9, 12): 283 - 1 = 282, and 282 \ 30 = 9 while 282 Mod 30 = 12. Every
''' handler below repeats this body with only the cell indices changed, so any change to bar layout
''' or colours has to be made in each of them.
''' </summary>
Private Sub PictureBoxField283_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField283.Paint

' When the switch is off the handler draws nothing, and the box shows only what the PictureBox
' renders itself.
If script.MiniUnitInfoOn = True Then
    ' Only the twelve listed state codes get bars. Any other code, including 0, falls to the empty
    ' Case Else and adds nothing to the tile.
    Select Case script.FieldState(9, 12)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       ' The maroon backdrop starts 1 pixel in from the left and spans FieldSideLength - 2, which
       ' leaves a 1 pixel margin on each side. It starts 8 pixels above the bottom edge and is 3
       ' pixels tall.
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       ' Energy is scaled out of 200. The / operator is floating-point division in Visual Basic,
       ' so the fraction is not truncated before scaling, and CInt then rounds to the nearest
       ' integer with halves going to the even value. At FieldSideLength 40, Energy 50 gives 0.25
       ' * 38 = 9.5, which rounds to 10 pixels.
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 12) / 200) * (script.FieldSideLength - 2)), 3)
       ' Ammo is scaled out of 8 and drawn 4 pixels above the bottom edge, below the energy strip.
       ' At FieldSideLength 40, Ammo 3 gives 0.375 * 38 = 14.25, which is drawn as 14 pixels.
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 12) / 8) * (script.FieldSideLength - 2)), 3)
       ' The order matters here. The backdrop is filled first so that the lime bar drawn next
       ' covers it, and any uncovered maroon shows missing energy. The ammo bar has no backdrop,
       ' so low ammo simply shows the tile underneath.
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 13). At FieldSideLength 32 the full bar width is 30 pixels, so Energy 200 and Ammo 8
''' each fill all 30.
''' </summary>
Private Sub PictureBoxField284_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField284.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 13)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 13) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 13) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 14). With Energy 0 the lime rectangle has zero width, so only the maroon strip is
''' visible.
''' </summary>
Private Sub PictureBoxField285_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField285.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 14)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 14) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 14) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 15). At FieldSideLength 24 the width is 22, and Energy 150 gives 0.75 * 22 = 16.5,
''' which CInt rounds to the even 16.
''' </summary>
Private Sub PictureBoxField286_Paint(byVal sender As Object, byVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField286.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 15)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 15) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 15) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 16). At FieldSideLength 40, Ammo 1 gives 0.125 * 38 = 4.75, which is drawn as 5 pixels.
''' </summary>
Private Sub PictureBoxField287_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField287.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 16)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 16) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 16) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 17). The bars use the values in script at the moment Paint fires, so they change on
''' screen only when this box is repainted.
''' </summary>
Private Sub PictureBoxField288_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField288.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 17)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 17) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 17) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 18). Bar positions follow FieldSideLength: a tile size of 8 puts the energy strip at y
''' = 0 and the ammo strip at y = 4.
''' </summary>
Private Sub PictureBoxField289_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField289.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 18)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 18) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 18) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 19). Brushes.Maroon, Lime and Yellow are shared system brushes, so nothing created here
''' needs disposing.
''' </summary>
Private Sub PictureBoxField290_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField290.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 19)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 19) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 19) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 20). States 3, 6 and 9, and 12 through 15, are among the codes that reach the empty
''' Case Else and get no bars.
''' </summary>
Private Sub PictureBoxField291_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField291.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 20)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 20) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 20) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 21). At FieldSideLength 40, Energy 100 fills exactly half the width: 0.5 * 38 = 19
''' pixels.
''' </summary>
Private Sub PictureBoxField292_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField292.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 21)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 21) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 21) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 22). The three rectangles are value types built fresh on each paint, so the bar
''' geometry always follows the current FieldSideLength.
''' </summary>
Private Sub PictureBoxField293_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField293.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 22)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 22) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 22) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 23). At FieldSideLength 40, Ammo 6 gives 0.75 * 38 = 28.5, which CInt rounds to 28.
''' </summary>
Private Sub PictureBoxField294_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField294.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 23)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 23) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 23) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 24). At FieldSideLength 40, Energy 30 gives 0.15 * 38 = 5.7, which is drawn as 6
''' pixels.
''' </summary>
Private Sub PictureBoxField295_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField295.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 24)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 24) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 24) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 25). Drawing goes to e.Graphics, which paints on top of whatever the PictureBox has
''' already rendered for this tile.
''' </summary>
Private Sub PictureBoxField296_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField296.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 25)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 25) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 25) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 26). FieldState is tested first, so Energy and Ammo are read only for cells whose state
''' is in the list.
''' </summary>
Private Sub PictureBoxField297_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField297.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 26)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 26) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 26) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 27). At FieldSideLength 40, full energy and full ammo give two 38 pixel bars, with the
''' lime bar covering its maroon backdrop completely.
''' </summary>
Private Sub PictureBoxField298_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField298.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 27)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 27) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 27) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 28). The energy strip fills rows FieldSideLength - 8 to - 6 and the ammo strip rows - 4
''' to - 2. That leaves one empty pixel row between them and one free at the bottom.
''' </summary>
Private Sub PictureBoxField299_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField299.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 28)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 28) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 28) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (9, 29), the last column: 300 - 1 = 299, and 299 Mod 30 = 29, so the next control moves on
''' to row 10.
''' </summary>
Private Sub PictureBoxField300_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField300.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(9, 29)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(9, 29) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(9, 29) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (10, 0): 301 - 1 = 300, with 300 \ 30 = 10 and 300 Mod 30 = 0, so this box begins row 10.
''' </summary>
Private Sub PictureBoxField301_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField301.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(10, 0)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(10, 0) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(10, 0) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (10, 1). At FieldSideLength 40, Ammo 2 gives 0.25 * 38 = 9.5, which rounds to the even 10.
''' </summary>
Private Sub PictureBoxField302_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField302.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(10, 1)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(10, 1) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(10, 1) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (10, 2). It uses the same switch test, the same state list and the same scales of 200 and 8
''' as every handler above.
''' </summary>
Private Sub PictureBoxField303_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField303.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(10, 2)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(10, 2) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(10, 2) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub

''' <summary>
''' Cell (10, 3). A cell in a listed state with Energy and Ammo both 0 shows only the maroon strip
''' and no yellow bar.
''' </summary>
Private Sub PictureBoxField304_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField304.Paint

If script.MiniUnitInfoOn = True Then
    Select Case script.FieldState(10, 3)
   Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
       Dim B As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
       Dim A As New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(10, 3) / 200) * (script.FieldSideLength - 2)), 3)
       Dim MPA As New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(10, 3) / 8) * (script.FieldSideLength - 2)), 3)
       e.Graphics.FillRectangle(Brushes.Maroon, B)
       e.Graphics.FillRectangle(Brushes.Lime, A)
       e.Graphics.FillRectangle(Brushes.Yellow, MPA)
   Case Else


End Select
End If
End Sub


End Class
