' Draws small status gauges over the picture boxes for row 49, columns 0 through 21 of the field.
' Each box has its own Paint handler, wired with Handles. Each handler reads shared state on
' script: the MiniUnitInfoOn switch, the cell's FieldState code, and its Energy and Ammo values.
' It also uses FieldSideLength for sizing. When the switch is on and the code is one of twelve
' listed values, the handler fills a maroon background strip, then a lime energy strip scaled
' against 200, then a yellow ammo strip scaled against 8. Nothing is written back, so the gauges
' show whatever the arrays hold when the control repaints.
Option Strict On

Imports System
Imports System.Media
Imports System.Drawing.Drawing2D

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Field[49 ～ 50, 0 ～ 21]"
    ''' <summary>
    ''' Paints the gauges for cell (49, 0) on PictureBoxField1471. In every handler here, the column
    ''' index equals the control number minus 1471.
    ''' </summary>
    Private Sub PictureBoxField1471_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1471.Paint
        ' When the switch is off, the handler adds nothing, so the control shows only what it
        ' painted itself.
        If script.MiniUnitInfoOn = True Then
            ' Each listed code has an empty Case body, so a match falls out of the Select and goes
            ' on to the drawing. Any other code, including 0, reaches Case Else and leaves before
            ' anything is drawn.
            Select Case script.FieldState(49, 0)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            ' Background strip: with FieldSideLength 32 it has x 1, y 24, width 30 and height 3.
            ' It covers rows 24 to 26 and leaves one pixel free at each side.
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' The energy strip shares the background's position and height. With Energy 100 and
            ' side 32, 100 / 200 = 0.5 and 0.5 * 30 = 15 pixels, half the background.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 0) / 200) * (script.FieldSideLength - 2)), _
                3)
            ' The ammo strip starts at FieldSideLength - 4, which is row 28 for side 32. It covers
            ' rows 28 to 30 and leaves row 27 as a gap. Ammo 3 gives 3 / 8 * 30 = 11.25, which
            ' CInt turns into 11.
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 0) / 8) * (script.FieldSideLength - 2)), _
                3)
            ' The maroon background has to be filled before the lime strip, or it would paint over
            ' the energy level. The ammo strip has no background of its own.
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same gauges for cell (49, 1) on PictureBoxField1472. Only the array indices differ between
    ''' handlers, so any change to layout, scale or colours has to be repeated in each one.
    ''' </summary>
    Private Sub PictureBoxField1472_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1472.Paint
        If script.MiniUnitInfoOn = True Then
            ' The code is read fresh on each paint, so a cell whose code changes to an unlisted
            ' value loses its gauges at the next repaint.
            Select Case script.FieldState(49, 1)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' The / operator does not truncate integer operands, so the ratio keeps its fraction.
            ' Energy 50 with side 24 gives 0.25 * 22 = 5.5, and CInt rounds half to even, giving
            ' 6.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 1) / 200) * (script.FieldSideLength - 2)), _
                3)
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 1) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 2) on PictureBoxField1473.
    ''' </summary>
    Private Sub PictureBoxField1473_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1473.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 2)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            ' The background width is always FieldSideLength - 2, whatever the cell's values. It
            ' marks the full scale that the energy strip is measured against.
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' Energy 200 gives a ratio of 1 and a strip exactly as wide as the background. Energy
            ' 0 gives width 0, leaving only maroon visible.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 2) / 200) * (script.FieldSideLength - 2)), _
                3)
            ' Ammo 8 fills the full width of FieldSideLength - 2. Ammo 0 draws a zero-width strip.
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 2) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 3) on PictureBoxField1474.
    ''' </summary>
    Private Sub PictureBoxField1474_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1474.Paint
        If script.MiniUnitInfoOn = True Then
            ' Codes 3, 6, 9, 12 through 15, and anything from 20 up, exit at Case Else without
            ' drawing.
            Select Case script.FieldState(49, 3)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' At side 40 the scale is 38 pixels. Energy 150 gives 0.75 * 38 = 28.5, which CInt
            ' rounds to the even 28.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 3) / 200) * (script.FieldSideLength - 2)), _
                3)
            ' At side 40 the background covers rows 32 to 34 and this strip covers rows 36 to 38.
            ' Ammo 5 gives 0.625 * 38 = 23.75, drawn as 24 pixels.
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 3) / 8) * (script.FieldSideLength - 2)), _
                3)
            ' The Brushes members are shared system brushes, so they are used directly with no
            ' brush created or disposed here.
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 4) on PictureBoxField1475.
    ''' </summary>
    Private Sub PictureBoxField1475_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1475.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 4)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            ' All positions come from FieldSideLength rather than the control's current size. The
            ' background starts 8 pixels above that length and the ammo strip 4 above it, each 3
            ' pixels tall.
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 4) / 200) * (script.FieldSideLength - 2)), _
                3)
            ' With a scale of 8, each unit of Ammo adds one eighth of FieldSideLength - 2. At side
            ' 34 that is 32 / 8 = 4 pixels per unit.
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 4) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 5) on PictureBoxField1476.
    ''' </summary>
    Private Sub PictureBoxField1476_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1476.Paint
        ' MiniUnitInfoOn is tested first, so with the switch off FieldState is not read at all.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 5)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' Small energy values can round to a zero-width strip. At side 32, Energy 3 gives
            ' 0.45, drawn as 0, while Energy 4 gives 0.6, drawn as 1.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 5) / 200) * (script.FieldSideLength - 2)), _
                3)
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 5) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 6) on PictureBoxField1477.
    ''' </summary>
    Private Sub PictureBoxField1477_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1477.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 6)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            ' Because only FieldSideLength sets the sizes, the strips scale with that value and
            ' not with the control's Width or Height.
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 6) / 200) * (script.FieldSideLength - 2)), _
                3)
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 6) / 8) * (script.FieldSideLength - 2)), _
                3)
            ' The Graphics object from the event arguments is valid only during this paint pass,
            ' so any drawing on it has to happen inside the handler.
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 7) on PictureBoxField1478.
    ''' </summary>
    Private Sub PictureBoxField1478_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1478.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 7)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' Energy 40 at side 32 gives 40 / 200 = 0.2, times 30, a 6-pixel strip.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 7) / 200) * (script.FieldSideLength - 2)), _
                3)
            ' Ammo 1 at side 32 gives 1 / 8 * 30 = 3.75, rounded to 4 pixels.
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 7) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 8) on PictureBoxField1479.
    ''' </summary>
    Private Sub PictureBoxField1479_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1479.Paint
        If script.MiniUnitInfoOn = True Then
            ' Codes 16 to 19 are one contiguous block. With 1, 2, 4, 5, 7, 8, 10 and 11, they make
            ' up the twelve codes that show gauges.
            Select Case script.FieldState(49, 8)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            ' The background and the energy strip share y and height 3, so they overlap exactly
            ' and no maroon edge shows above or below the lime.
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 8) / 200) * (script.FieldSideLength - 2)), _
                3)
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 8) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 9) on PictureBoxField1480.
    ''' </summary>
    Private Sub PictureBoxField1480_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1480.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 9)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' Energy 199 at side 32 gives 0.995 * 30 = 29.85, rounded to 30, so the strip already
            ' looks full one unit short of 200.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 9) / 200) * (script.FieldSideLength - 2)), _
                3)
            ' Ammo 7 at side 32 gives 0.875 * 30 = 26.25, rounded to 26, which is 4 pixels short
            ' of full.
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 9) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 10) on PictureBoxField1481.
    ''' </summary>
    Private Sub PictureBoxField1481_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1481.Paint
        If script.MiniUnitInfoOn = True Then
            ' Here a code of 10 or 11 shows gauges, while 12 through 15 do not.
            Select Case script.FieldState(49, 10)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            ' A small side crowds the strips together. At side 10 the background sits at y 2 with
            ' width 8, and the ammo strip sits at y 6.
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 10) / 200) * (script.FieldSideLength - 2)), _
                3)
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 10) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 11) on PictureBoxField1482.
    ''' </summary>
    Private Sub PictureBoxField1482_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1482.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 11)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' Energy 75 at side 24 gives 0.375 * 22 = 8.25, drawn as 8 pixels.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 11) / 200) * (script.FieldSideLength - 2)), _
                3)
            ' Ammo 4 at side 24 gives 0.5 * 22 = 11 pixels exactly, with no rounding.
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 11) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 12) on PictureBoxField1483.
    ''' </summary>
    Private Sub PictureBoxField1483_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1483.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 12)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    ' Leaving here skips all three fills, so a cell without a listed code shows no
                    ' empty gauge either.
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 12) / 200) * (script.FieldSideLength - 2)), _
                3)
            ' Energy and ammo use different scales, 200 and 8, so equal strip lengths mean equal
            ' fractions, not equal amounts. Energy 100 and Ammo 4 both draw half width.
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 12) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 13) on PictureBoxField1484.
    ''' </summary>
    Private Sub PictureBoxField1484_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1484.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 13)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            ' X is 1 for all three strips, so they share a left edge and grow to the right as
            ' their values rise.
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 13) / 200) * (script.FieldSideLength - 2)), _
                3)
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 13) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 14) on PictureBoxField1485.
    ''' </summary>
    Private Sub PictureBoxField1485_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1485.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 14)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' Energy 120 at side 48 gives 0.6 * 46 = 27.6, drawn as 28 pixels.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 14) / 200) * (script.FieldSideLength - 2)), _
                3)
            ' Ammo 6 at side 48 gives 0.75 * 46 = 34.5, which CInt rounds to the even 34.
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 14) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 15) on PictureBoxField1486.
    ''' </summary>
    Private Sub PictureBoxField1486_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1486.Paint
        If script.MiniUnitInfoOn = True Then
            ' The FieldState, Energy and Ammo lookups must all use the same indices. If one
            ' differs, the gauges would describe a different cell than the one whose code passed
            ' the check.
            Select Case script.FieldState(49, 15)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 15) / 200) * (script.FieldSideLength - 2)), _
                3)
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 15) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 16) on PictureBoxField1487.
    ''' </summary>
    Private Sub PictureBoxField1487_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1487.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 16)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' Energy 10 at side 32 gives 0.05 * 30 = 1.5, which rounds to the even 2.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 16) / 200) * (script.FieldSideLength - 2)), _
                3)
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 16) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 17) on PictureBoxField1488.
    ''' </summary>
    Private Sub PictureBoxField1488_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1488.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 17)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            ' The rectangles are rebuilt on each paint, so a new FieldSideLength takes effect the
            ' next time the control repaints.
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 17) / 200) * (script.FieldSideLength - 2)), _
                3)
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 17) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 18) on PictureBoxField1489.
    ''' </summary>
    Private Sub PictureBoxField1489_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1489.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 18)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 18) / 200) * (script.FieldSideLength - 2)), _
                3)
            ' Ammo 2 at side 32 gives 0.25 * 30 = 7.5, which rounds to the even 8.
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 18) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 19) on PictureBoxField1490.
    ''' </summary>
    Private Sub PictureBoxField1490_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1490.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 19)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' Energy 160 at side 32 gives 0.8 * 30 = 24 pixels, with no rounding needed.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 19) / 200) * (script.FieldSideLength - 2)), _
                3)
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 19) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 20) on PictureBoxField1491.
    ''' </summary>
    Private Sub PictureBoxField1491_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1491.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 20)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 20) / 200) * (script.FieldSideLength - 2)), _
                3)
            ' Ammo 3 at side 24 gives 0.375 * 22 = 8.25, drawn as 8 pixels at y 20, below the
            ' background rows 16 to 18.
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 20) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Cell (49, 21) on PictureBoxField1492, the last column of row 49 handled in this region.
    ''' </summary>
    Private Sub PictureBoxField1492_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1492.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(49, 21)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select
            Dim FieldBuildingRectangleEnergyBack As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                script.FieldSideLength - 2, _
                3)
            ' Energy 180 at side 32 gives 0.9 * 30 = 27 pixels, leaving 3 maroon pixels visible at
            ' the right.
            Dim FieldBuildingRectangleEnergy As New Rectangle( _
                1, _
                script.FieldSideLength - 8, _
                CInt(CDbl(script.Energy(49, 21) / 200) * (script.FieldSideLength - 2)), _
                3)
            Dim FieldBuildingRectangleAmmo As New Rectangle( _
                1, _
                script.FieldSideLength - 4, _
                CInt(CDbl(script.Ammo(49, 21) / 8) * (script.FieldSideLength - 2)), _
                3)
            e.Graphics.FillRectangle(Brushes.Maroon, FieldBuildingRectangleEnergyBack)
            e.Graphics.FillRectangle(Brushes.Lime, FieldBuildingRectangleEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, FieldBuildingRectangleAmmo)
        End If
    End Sub

#End Region
End Class
