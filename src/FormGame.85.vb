' Draws small status bars over a block of game-field picture boxes, one Paint handler per cell,
' running from row 43 column 26 through row 44 column 17. Each handler reads the shared script
' object. It does nothing unless MiniUnitInfoOn is true and the cell's FieldState is one of twelve
' listed codes. When both hold, it paints a maroon track, a lime bar scaled by Energy out of 200
' on top of it, and below them a yellow bar scaled by Ammo out of 8. All bar positions and widths
' are derived from script.FieldSideLength, and the handlers keep no state of their own, so every
' paint reads the current values.
Option Explicit On

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region " ------------------------------- Picturebox ---------------------------- "

#Region " ************ 43.26 ************* "

    ''' <summary>
    ''' Runs whenever PictureBoxField1317 is repainted. WinForms raises Paint after the PictureBox
    ''' has drawn its own image, so the bars land on top of it. The cell coordinates 43, 26 are
    ''' hard-coded three times below and must match this control.
    ''' </summary>
    Private Sub PictureBoxField1317_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1317.Paint

        ' 43.26 

        If script.MiniUnitInfoOn = False Then Exit Sub

        ' Any FieldState outside the listed codes, such as 0 or 3, matches no Case and there is no
        ' Case Else, so the box keeps only its normal image.
        Select Case script.FieldState(43, 26)

            ' Only these twelve state codes get bars. A new state that should show energy and ammo
            ' has to be added to this list in every handler of the file.
            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                ' The track starts at x = 1 and is FieldSideLength - 2 wide, leaving a one-pixel
                ' margin at the left and right. With a side of 32 it spans x 1 to 30 and y 24 to
                ' 26.
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy is divided with floating-point /, and the Double result is converted
                ' implicitly to the Integer Width, rounding to nearest with ties to even. For
                ' example, side 32 and Energy 100 give 100 / 200 * 30 = 15, half the track, while
                ' Energy 200 fills it.
                rSB2.Width = script.Energy(43, 26) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                ' The ammo bar starts four rows above the side length, leaving one empty row at
                ' side - 5 between it and the energy track. For side 32 it covers y 28 to 30.
                rSB3.Y = script.FieldSideLength - 4
                ' Ammo is scaled out of 8 in the same way: side 32 and Ammo 3 give 3 / 8 * 30 =
                ' 11.25, which rounds to 11 pixels.
                rSB3.Width = script.Ammo(43, 26) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                ' The maroon track is painted first so the lime bar covers its left part, and the
                ' maroon that still shows marks the missing energy. The yellow bar has no track
                ' behind it. Brushes.* are shared stock brushes, so nothing is created or disposed
                ' here.
                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 43.27 ************* "

    ''' <summary>
    ''' Same drawing as the 43.26 handler, bound to PictureBoxField1318 and reading cell 43, 27.
    ''' When copying this block, the region label, the handler name and the three index pairs have
    ''' to be changed together.
    ''' </summary>
    Private Sub PictureBoxField1318_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1318.Paint

        ' 43.27 

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(43, 27)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy 50 at side 32 gives 50 / 200 * 30 = 7.5, which rounds to 8 because ties
                ' go to the even integer.
                rSB2.Width = script.Energy(43, 27) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                rSB3.Width = script.Ammo(43, 27) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 43.28 ************* "

    ''' <summary>
    ''' Reads cell 43, 28 for PictureBoxField1319. MiniUnitInfoOn is only read when Paint is raised,
    ''' so toggling it shows or hides the bars only after the box is invalidated.
    ''' </summary>
    Private Sub PictureBoxField1319_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1319.Paint

        ' 43.28 

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(43, 28)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                rSB2.Width = script.Energy(43, 28) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                ' Ammo 0 yields a zero width, so only the energy bar and its track remain visible
                ' for this cell.
                rSB3.Width = script.Ammo(43, 28) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 43.29 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1320 at 43, 29. In this file the second index runs up to 29, and
    ''' the next handler continues at 44, 0.
    ''' </summary>
    Private Sub PictureBoxField1320_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1320.Paint

        ' 43.29

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(43, 29)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy 150 at side 40 gives 150 / 200 * 38 = 28.5, which rounds to the even 28
                ' against a 38-pixel track.
                rSB2.Width = script.Energy(43, 29) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                rSB3.Width = script.Ammo(43, 29) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region


#Region " ************ 44.0 ************* "

    ''' <summary>
    ''' Reads cell 44, 0 for PictureBoxField1321, the first handler here whose first index is 44.
    ''' FieldState, Energy and Ammo are all read with a second index of 0.
    ''' </summary>
    Private Sub PictureBoxField1321_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1321.Paint

        ' 44.0

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 0)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                rSB2.Width = script.Energy(44, 0) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                ' Ammo 1 at side 24 gives 1 / 8 * 22 = 2.75, drawn 3 pixels wide.
                rSB3.Width = script.Ammo(44, 0) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.1 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1322 at 44, 1. It draws nothing when the state is, for example,
    ''' 3, 6 or 9, since those codes are absent from the Case list in every handler here.
    ''' </summary>
    Private Sub PictureBoxField1322_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1322.Paint

        ' 44.1 

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 1)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy 199 at side 32 gives 199 / 200 * 30 = 29.85, which rounds to 30, so a
                ' nearly full unit already shows a full bar.
                rSB2.Width = script.Energy(44, 1) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                rSB3.Width = script.Ammo(44, 1) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.2 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1323 at cell 44, 2. The bars are recomputed on every paint, so a
    ''' change in Energy or Ammo only appears after this box is repainted.
    ''' </summary>
    Private Sub PictureBoxField1323_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1323.Paint

        ' 44.2

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 2)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                rSB2.Width = script.Energy(44, 2) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                ' Ammo 4 at side 32 gives exactly 15 pixels, half of the 30-pixel width.
                rSB3.Width = script.Ammo(44, 2) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.3 ************* "

    ''' <summary>
    ''' Reads cell 44, 3 for PictureBoxField1324. Both bars share X = 1, so they are left-aligned
    ''' and grow to the right.
    ''' </summary>
    Private Sub PictureBoxField1324_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1324.Paint

        ' 44.3 

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 3)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy 10 at side 32 gives 10 / 200 * 30 = 1.5, which rounds to 2.
                rSB2.Width = script.Energy(44, 3) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                rSB3.Width = script.Ammo(44, 3) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.4 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1325 at 44, 4. Heights are fixed at 3 pixels whatever
    ''' FieldSideLength is, so only the widths and vertical positions follow the side length.
    ''' </summary>
    Private Sub PictureBoxField1325_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1325.Paint

        ' 44.4

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 4)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                rSB2.Width = script.Energy(44, 4) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                ' Ammo 2 at side 32 gives 2 / 8 * 30 = 7.5, which rounds to the even 8.
                rSB3.Width = script.Ammo(44, 4) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.5 ************* "

    ''' <summary>
    ''' Paints bars for PictureBoxField1326 at cell 44, 5. With a side length below 8 the track's Y
    ''' becomes negative; for side 6 it starts at y = -2, above the box.
    ''' </summary>
    Private Sub PictureBoxField1326_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1326.Paint

        ' 44.5 

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 5)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                rSB2.Width = script.Energy(44, 5) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                ' Ammo 5 at side 32 gives 5 / 8 * 30 = 18.75, drawn 19 pixels wide.
                rSB3.Width = script.Ammo(44, 5) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region


#Region " ************ 44.6 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1327 at 44, 6. Both the early Exit Sub and a state outside the
    ''' list leave the box exactly as the PictureBox drew it.
    ''' </summary>
    Private Sub PictureBoxField1327_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1327.Paint

        ' 44.6

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 6)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy 25 at side 32 gives 25 / 200 * 30 = 3.75, drawn 4 pixels wide.
                rSB2.Width = script.Energy(44, 6) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                rSB3.Width = script.Ammo(44, 6) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.7 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1328 at 44, 7. The only differences from its neighbours are the
    ''' Handles target and the coordinates passed to FieldState, Energy and Ammo.
    ''' </summary>
    Private Sub PictureBoxField1328_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1328.Paint

        ' 44.7

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 7)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy 175 at side 32 gives 175 / 200 * 30 = 26.25, drawn 26 pixels wide out of
                ' 30.
                rSB2.Width = script.Energy(44, 7) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                rSB3.Width = script.Ammo(44, 7) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.8 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1329 at 44, 8. e.Graphics belongs to the paint event, so the
    ''' handler only draws on it and does not dispose it.
    ''' </summary>
    Private Sub PictureBoxField1329_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1329.Paint

        ' 44.8

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 8)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                rSB2.Width = script.Energy(44, 8) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                ' Ammo 6 at side 32 gives 6 / 8 * 30 = 22.5, which rounds to the even 22.
                rSB3.Width = script.Ammo(44, 8) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.9 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1330 at 44, 9. The rectangles are local Rectangle structures
    ''' built field by field on each paint, so nothing is cached between repaints.
    ''' </summary>
    Private Sub PictureBoxField1330_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1330.Paint

        ' 44.9

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 9)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                rSB2.Width = script.Energy(44, 9) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                ' Ammo 7 at side 32 gives 7 / 8 * 30 = 26.25, drawn 26 pixels wide.
                rSB3.Width = script.Ammo(44, 9) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region


#Region " ************ 44.10 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1331 at 44, 10. The divisors 200 and 8 set the values that fill a
    ''' bar completely: Energy 200 and Ammo 8 each give the full FieldSideLength - 2.
    ''' </summary>
    Private Sub PictureBoxField1331_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1331.Paint

        ' 44.10

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 10)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy 120 at side 32 gives 120 / 200 * 30 = 18 pixels.
                rSB2.Width = script.Energy(44, 10) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                rSB3.Width = script.Ammo(44, 10) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.11 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1332 at 44, 11. The energy and ammo bars are each 3 rows tall
    ''' with one row between them, so they read as two separate strips.
    ''' </summary>
    Private Sub PictureBoxField1332_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1332.Paint

        ' 44.11

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 11)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                rSB2.Width = script.Energy(44, 11) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                ' Ammo 8 at side 24 gives 8 / 8 * 22 = 22, the full width from x 1 to 22.
                rSB3.Width = script.Ammo(44, 11) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.12 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1333 at 44, 12. The same twelve FieldState codes as in every
    ''' other handler here decide whether bars are shown.
    ''' </summary>
    Private Sub PictureBoxField1333_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1333.Paint

        ' 44.12

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 12)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy 80 at side 32 gives 80 / 200 * 30 = 12 pixels of lime over the 30-pixel
                ' maroon track.
                rSB2.Width = script.Energy(44, 12) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                rSB3.Width = script.Ammo(44, 12) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.13 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1334 at 44, 13. Neither sender nor any property of the PictureBox
    ''' is read, so the drawn size depends only on script.FieldSideLength.
    ''' </summary>
    Private Sub PictureBoxField1334_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1334.Paint

        ' 44.13

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 13)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy 30 at side 32 gives 30 / 200 * 30 = 4.5, which rounds to the even 4.
                rSB2.Width = script.Energy(44, 13) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                rSB3.Width = script.Ammo(44, 13) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.14 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1335 at 44, 14. The flag is checked before FieldState, so while
    ''' it is off no per-cell value is read at all.
    ''' </summary>
    Private Sub PictureBoxField1335_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1335.Paint

        ' 44.14

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 14)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                rSB2.Width = script.Energy(44, 14) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                ' Ammo 3 at side 40 gives 3 / 8 * 38 = 14.25, drawn 14 pixels wide.
                rSB3.Width = script.Ammo(44, 14) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.15 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1336 at 44, 15. The maroon and lime rectangles share X, Y and
    ''' Height, so the lime bar sits in the same row band as its track.
    ''' </summary>
    Private Sub PictureBoxField1336_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1336.Paint

        ' 44.15

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 15)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy 60 at side 32 gives 60 / 200 * 30 = 9 pixels.
                rSB2.Width = script.Energy(44, 15) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                rSB3.Width = script.Ammo(44, 15) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.16 ************* "

    ''' <summary>
    ''' Handler for PictureBoxField1337 at 44, 16. Like its neighbours it draws only when the
    ''' control is painted, not when the script values change.
    ''' </summary>
    Private Sub PictureBoxField1337_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1337.Paint

        ' 44.16

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 16)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                rSB2.Width = script.Energy(44, 16) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                ' Ammo 1 at side 32 gives 1 / 8 * 30 = 3.75, drawn 4 pixels wide.
                rSB3.Width = script.Ammo(44, 16) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#Region " ************ 44.17 ************* "

    ''' <summary>
    ''' Last handler in this file, for PictureBoxField1338 at cell 44, 17. It repeats the same
    ''' track, energy and ammo drawing as every handler above.
    ''' </summary>
    Private Sub PictureBoxField1338_Paint( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles PictureBoxField1338.Paint

        ' 44.17

        If script.MiniUnitInfoOn = False Then Exit Sub

        Select Case script.FieldState(44, 17)

            Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                '------------Lebensanzeiger malen---------

                ' Max
                Dim rSB As Rectangle
                rSB.X = 1
                rSB.Y = script.FieldSideLength - 8
                rSB.Width = script.FieldSideLength - 2
                rSB.Height = 3

                Dim rSB2 As Rectangle
                rSB2.X = 1
                rSB2.Y = script.FieldSideLength - 8
                ' Energy 90 at side 32 gives 90 / 200 * 30 = 13.5, which rounds to the even 14.
                rSB2.Width = script.Energy(44, 17) / 200 * (script.FieldSideLength - 2)
                rSB2.Height = 3

                Dim rSB3 As Rectangle
                rSB3.X = 1
                rSB3.Y = script.FieldSideLength - 4
                rSB3.Width = script.Ammo(44, 17) / 8 * (script.FieldSideLength - 2)
                rSB3.Height = 3

                ' The maroon track is drawn first, then the lime bar over it, then the yellow bar
                ' below. Swapping the first two would hide the energy bar behind the track.
                e.Graphics.FillRectangle(Brushes.Maroon, rSB)
                e.Graphics.FillRectangle(Brushes.Lime, rSB2)
                e.Graphics.FillRectangle(Brushes.Yellow, rSB3)

        End Select

    End Sub

#End Region

#End Region

End Class
