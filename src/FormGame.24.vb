' Draws coloured corner brackets on single board cells so that they outline the square block of
' cells around a base. Each Paint handler first checks the state of its own cell in
' script.FieldState and draws nothing if that state is 14 or 15. Otherwise it reads a centre cell
' seven columns and seven rows away and draws a two-pixel L in blue or red, depending on which
' side's base states that centre holds. The four cells at offsets of ±7 from one centre get the
' four corner orientations, with the first index running left to right and the second top to
' bottom, so together they frame a 15 by 15 block. State is read only at paint time, so the
' brackets follow FieldState only when each box is repainted.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paint handler for box 886, whose number equals 29*30+15+1 and so matches the cell (29, 15)
    ''' it tests. That cell is seven to the right of and seven above the centre (22, 22), which
    ''' makes it the block's top-right corner, so the bracket goes in the box's top-right corner.
    ''' </summary>
    Public Sub PictureBoxField886m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField886.Paint
        ' The box's own cell must differ from both 14 and 15; if it holds either value, nothing is
        ' drawn, whatever the centre cell holds.
        If script.FieldState(29, 15) <> 14 And
            script.FieldState(29, 15) <> 15 Then
            ' The colour comes only from the centre cell. A bare base and a base with a defender,
            ' attacker or transporter on it all count, and with no Case Else any other state
            ' leaves the box unmarked.
            Select Case script.FieldState(22, 22)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    ' With FieldSideLength 20, the outer arms run along y=1 from x=11 to 18 and
                    ' down x=18 from y=1 to 8. The inner pair is the same L moved one pixel inward
                    ' and down, so the two 1-pixel pens form a 2-pixel bracket with a 1-pixel
                    ' margin on the box's edge.
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 9, 1, script.FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 2, 1, script.FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 10, 2, script.FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 3, 2, script.FieldSideLength - 3, 9)
                ' The red branch repeats the blue coordinates exactly and only the pen differs, so
                ' any change to the bracket shape must be made in both branches of every handler.
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 9, 1, script.FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 2, 1, script.FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 10, 2, script.FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 3, 2, script.FieldSideLength - 3, 9)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 900 is 29*30+29+1 and tests cell (29, 29), which lies seven right of and seven below
    ''' (22, 22). It is therefore the bottom-right corner of that block and shares its colour source
    ''' with box 886.
    ''' </summary>
    Public Sub PictureBoxField900m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField900.Paint
        If script.FieldState(29, 29) <> 14 And
            script.FieldState(29, 29) <> 15 Then
            Select Case script.FieldState(22, 22)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    ' Bottom-right bracket: both outer arms end at (L-2, L-2) and both inner arms
                    ' at (L-3, L-3). With L=20 the outer horizontal spans x=11..18 at y=18, and
                    ' the outer vertical spans y=11..18 at x=18.
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 2, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 3, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 2, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 3, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 901 is 30*30+0+1 and tests cell (30, 0), seven left of and seven above the centre (37,
    ''' 7), so it draws the top-left bracket of that block.
    ''' </summary>
    Public Sub PictureBoxField901m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField901.Paint
        If script.FieldState(30, 0) <> 14 And
            script.FieldState(30, 0) <> 15 Then
            Select Case script.FieldState(37, 7)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    ' The top-left bracket uses fixed coordinates and does not depend on
                    ' FieldSideLength. The outer arms meet at (1, 1) and each reaches 8; the inner
                    ' arms meet at (2, 2) and reach 9.
                    e.Graphics.DrawLine(Pens.Blue, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Blue, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Blue, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, 2, 9, 2)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Red, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Red, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Red, 2, 2, 9, 2)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 915 is 30*30+14+1 and tests cell (30, 14), seven left of and seven below (37, 7), giving
    ''' the bottom-left bracket of the same block as box 901.
    ''' </summary>
    Public Sub PictureBoxField915m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField915.Paint
        If script.FieldState(30, 14) <> 14 And
            script.FieldState(30, 14) <> 15 Then
            Select Case script.FieldState(37, 7)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    ' With L=20 the outer vertical sits at x=1 from y=11 to 18 and turns along
                    ' y=18 to x=8. The inner copy sits at x=2 from y=10 to 17 and runs along y=17
                    ' to x=9.
                    e.Graphics.DrawLine(Pens.Blue, 1, script.FieldSideLength - 9, 1, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 1, script.FieldSideLength - 2, 8, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, script.FieldSideLength - 10, 2, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, 2, script.FieldSideLength - 3, 9, script.FieldSideLength - 3)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, 1, script.FieldSideLength - 9, 1, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 1, script.FieldSideLength - 2, 8, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 2, script.FieldSideLength - 10, 2, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, 2, script.FieldSideLength - 3, 9, script.FieldSideLength - 3)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 916 is 30*30+15+1 and tests cell (30, 15), which is the top-left corner of the block
    ''' around (37, 22). It sits in the same column as 901 and 915, but its centre is fifteen rows
    ''' further down.
    ''' </summary>
    Public Sub PictureBoxField916m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField916.Paint
        If script.FieldState(30, 15) <> 14 And
            script.FieldState(30, 15) <> 15 Then
            ' Only (37, 22) decides blue, red or nothing here; the own cell (30, 15) just gates
            ' whether the bracket appears.
            Select Case script.FieldState(37, 22)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    e.Graphics.DrawLine(Pens.Blue, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Blue, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Blue, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, 2, 9, 2)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Red, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Red, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Red, 2, 2, 9, 2)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 930 is 30*30+29+1 and tests cell (30, 29), seven left of and seven below (37, 22), so it
    ''' draws that block's bottom-left bracket.
    ''' </summary>
    Public Sub PictureBoxField930m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField930.Paint
        If script.FieldState(30, 29) <> 14 And
            script.FieldState(30, 29) <> 15 Then
            Select Case script.FieldState(37, 22)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    e.Graphics.DrawLine(Pens.Blue, 1, script.FieldSideLength - 9, 1, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 1, script.FieldSideLength - 2, 8, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, script.FieldSideLength - 10, 2, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, 2, script.FieldSideLength - 3, 9, script.FieldSideLength - 3)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, 1, script.FieldSideLength - 9, 1, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 1, script.FieldSideLength - 2, 8, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 2, script.FieldSideLength - 10, 2, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, 2, script.FieldSideLength - 3, 9, script.FieldSideLength - 3)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1321 is 44*30+0+1 and tests cell (44, 0), seven right of and seven above (37, 7), so it
    ''' draws the top-right bracket. Boxes 901, 915, 1321 and 1335 all read (37, 7), so a change
    ''' there needs all four boxes repainted for the outline to stay one colour.
    ''' </summary>
    Public Sub PictureBoxField1321m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1321.Paint
        If script.FieldState(44, 0) <> 14 And
            script.FieldState(44, 0) <> 15 Then
            Select Case script.FieldState(37, 7)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 9, 1, script.FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 2, 1, script.FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 10, 2, script.FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 3, 2, script.FieldSideLength - 3, 9)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 9, 1, script.FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 2, 1, script.FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 10, 2, script.FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 3, 2, script.FieldSideLength - 3, 9)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1335 is 44*30+14+1 and tests cell (44, 14), seven right of and seven below (37, 7),
    ''' which makes it the bottom-right corner that closes that block's outline.
    ''' </summary>
    Public Sub PictureBoxField1335m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1335.Paint
        If script.FieldState(44, 14) <> 14 And
            script.FieldState(44, 14) <> 15 Then
            Select Case script.FieldState(37, 7)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    ' The same bottom-right geometry as box 900 applies here; only the cell tested
                    ' and the centre read differ.
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 2, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 3, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 2, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 3, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1336 is 44*30+15+1 and tests cell (44, 15), seven right of and seven above (37, 22), so
    ''' it draws the top-right bracket of the lower block in columns 30 to 44.
    ''' </summary>
    Public Sub PictureBoxField1336m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1336.Paint
        If script.FieldState(44, 15) <> 14 And
            script.FieldState(44, 15) <> 15 Then
            Select Case script.FieldState(37, 22)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 9, 1, script.FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 2, 1, script.FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 10, 2, script.FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 3, 2, script.FieldSideLength - 3, 9)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 9, 1, script.FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 2, 1, script.FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 10, 2, script.FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 3, 2, script.FieldSideLength - 3, 9)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1350 is 44*30+29+1 and tests cell (44, 29), the bottom-right corner of the block around
    ''' (37, 22), which completes its four corners with 916, 930 and 1336.
    ''' </summary>
    Public Sub PictureBoxField1350m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1350.Paint
        If script.FieldState(44, 29) <> 14 And
            script.FieldState(44, 29) <> 15 Then
            Select Case script.FieldState(37, 22)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 2, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 3, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 2, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 3, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1351 is 45*30+0+1 and tests cell (45, 0), seven left of and seven above (52, 7), so it
    ''' draws a top-left bracket. Column 45 sits beside column 44, so neighbouring boxes can show
    ''' brackets of different colours, each taken from its own centre.
    ''' </summary>
    Public Sub PictureBoxField1351m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1351.Paint
        If script.FieldState(45, 0) <> 14 And
            script.FieldState(45, 0) <> 15 Then
            ' Nothing here reads (37, 7); this box follows the next block's centre, so its colour
            ' can differ from box 1321 beside it.
            Select Case script.FieldState(52, 7)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    e.Graphics.DrawLine(Pens.Blue, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Blue, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Blue, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, 2, 9, 2)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Red, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Red, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Red, 2, 2, 9, 2)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1365 is 45*30+14+1 and tests cell (45, 14), seven left of and seven below (52, 7), so it
    ''' draws that block's bottom-left bracket.
    ''' </summary>
    Public Sub PictureBoxField1365m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1365.Paint
        If script.FieldState(45, 14) <> 14 And
            script.FieldState(45, 14) <> 15 Then
            Select Case script.FieldState(52, 7)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    e.Graphics.DrawLine(Pens.Blue, 1, script.FieldSideLength - 9, 1, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 1, script.FieldSideLength - 2, 8, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, script.FieldSideLength - 10, 2, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, 2, script.FieldSideLength - 3, 9, script.FieldSideLength - 3)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, 1, script.FieldSideLength - 9, 1, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 1, script.FieldSideLength - 2, 8, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 2, script.FieldSideLength - 10, 2, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, 2, script.FieldSideLength - 3, 9, script.FieldSideLength - 3)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1366 is 45*30+15+1 and tests cell (45, 15), seven left of and seven above (52, 22), so
    ''' it draws the top-left bracket of that block.
    ''' </summary>
    Public Sub PictureBoxField1366m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1366.Paint
        If script.FieldState(45, 15) <> 14 And
            script.FieldState(45, 15) <> 15 Then
            Select Case script.FieldState(52, 22)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    e.Graphics.DrawLine(Pens.Blue, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Blue, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Blue, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, 2, 9, 2)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Red, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Red, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Red, 2, 2, 9, 2)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1380 is 45*30+29+1 and tests cell (45, 29), seven left of and seven below (52, 22), so
    ''' it draws that block's bottom-left bracket.
    ''' </summary>
    Public Sub PictureBoxField1380m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1380.Paint
        If script.FieldState(45, 29) <> 14 And
            script.FieldState(45, 29) <> 15 Then
            Select Case script.FieldState(52, 22)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    e.Graphics.DrawLine(Pens.Blue, 1, script.FieldSideLength - 9, 1, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 1, script.FieldSideLength - 2, 8, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, script.FieldSideLength - 10, 2, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, 2, script.FieldSideLength - 3, 9, script.FieldSideLength - 3)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, 1, script.FieldSideLength - 9, 1, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 1, script.FieldSideLength - 2, 8, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 2, script.FieldSideLength - 10, 2, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, 2, script.FieldSideLength - 3, 9, script.FieldSideLength - 3)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1771 is 59*30+0+1 and tests cell (59, 0), seven right of and seven above (52, 7), so it
    ''' draws the top-right bracket of that block.
    ''' </summary>
    Public Sub PictureBoxField1771m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1771.Paint
        If script.FieldState(59, 0) <> 14 And
            script.FieldState(59, 0) <> 15 Then
            Select Case script.FieldState(52, 7)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    ' The top-right bracket is anchored to the right edge through FieldSideLength,
                    ' so it stays in the corner if the cell size changes, whereas the left-side
                    ' brackets use fixed pixel values.
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 9, 1, script.FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 2, 1, script.FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 10, 2, script.FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 3, 2, script.FieldSideLength - 3, 9)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 9, 1, script.FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 2, 1, script.FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 10, 2, script.FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 3, 2, script.FieldSideLength - 3, 9)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1785 is 59*30+14+1 and tests cell (59, 14), seven right of and seven below (52, 7),
    ''' which makes it the bottom-right corner that closes the block with 1351, 1365 and 1771.
    ''' </summary>
    Public Sub PictureBoxField1785m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1785.Paint
        If script.FieldState(59, 14) <> 14 And
            script.FieldState(59, 14) <> 15 Then
            Select Case script.FieldState(52, 7)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 2, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 3, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 2, script.FieldSideLength - 9, script.FieldSideLength - 2, script.FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3, script.FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 3, script.FieldSideLength - 10, script.FieldSideLength - 3, script.FieldSideLength - 3)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 1786 is 59*30+15+1 and tests cell (59, 15), seven right of and seven above (52, 22), so
    ''' it draws the top-right bracket of that block.
    ''' </summary>
    Public Sub PictureBoxField1786m_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1786.Paint
        If script.FieldState(59, 15) <> 14 And
            script.FieldState(59, 15) <> 15 Then
            ' The colour again comes from the shared centre (52, 22), so this bracket matches
            ' boxes 1366 and 1380 whenever all three are repainted after that cell changes.
            Select Case script.FieldState(52, 22)
                Case eState.BlueBase, eState.BlueDefenderOnBase, eState.BlueAttackerOnBase, eState.BlueTransporterOnBase
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 9, 1, script.FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 2, 1, script.FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 10, 2, script.FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Blue, script.FieldSideLength - 3, 2, script.FieldSideLength - 3, 9)
                Case eState.RedBase, eState.RedAttackerOnBase,
                    eState.RedDefenderOnBase, eState.RedTransporterOnBase
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 9, 1, script.FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 2, 1, script.FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 10, 2, script.FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Red, script.FieldSideLength - 3, 2, script.FieldSideLength - 3, 9)
            End Select
        End If
    End Sub
End Class
