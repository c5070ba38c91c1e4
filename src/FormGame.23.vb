' Handles hover and paint events on the game form. Hover handlers swap each toolbar button between
' plain and highlighted images chosen from LabelHelp.Visible, SoundOn or MiniUnitInfoOn, and
' leaving any of seven board boxes hides FormBaseInfo. A TimerDelay tick shows the wait cursor,
' calls ComputerChecksForAction and then disables the timer. LabelHelp gets a black frame sized
' from fixed numbers multiplied by sf. The board Paint handlers draw a blue or red two-pixel
' corner bracket on boxes at the corners of 15-by-15 blocks of FieldState, taking the colour from
' the block's centre cell; most of them skip the mark when their own cell holds 14 or 15.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handlers for boxes 668, 683, 1118, 1133, 1568 and 1583 below do the same as this one.
    ''' The Paint handlers below pair box N with cell FieldState(x, y) where N = 30 * x + y + 1, for
    ''' example 421 = 30 * 14 + 0 + 1. By that numbering these seven boxes are cells (7,22), (22,7),
    ''' (22,22), (37,7), (37,22), (52,7) and (52,22), so both coordinates are 7, 22, 37 or 52, like
    ''' the block centres those handlers read.
    ''' </summary>
    Private Sub PictureBoxField233_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField233.MouseLeave
        FormBaseInfo.Hide()
    End Sub

    Private Sub PictureBoxField668_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField668.MouseLeave
        FormBaseInfo.Hide()
    End Sub

    Private Sub PictureBoxField683_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField683.MouseLeave
        FormBaseInfo.Hide()
    End Sub

    Private Sub PictureBoxField1118_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1118.MouseLeave
        FormBaseInfo.Hide()
    End Sub

    Private Sub PictureBoxField1133_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1133.MouseLeave
        FormBaseInfo.Hide()
    End Sub

    Private Sub PictureBoxField1568_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1568.MouseLeave
        FormBaseInfo.Hide()
    End Sub

    Private Sub PictureBoxField1583_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1583.MouseLeave
        FormBaseInfo.Hide()
    End Sub

    ''' <summary>
    ''' Draws a black frame from the fixed sizes 340 by 60 multiplied by sf, not from the label's
    ''' Width and Height. The frame therefore matches the label only while the label is 340 * sf by
    ''' 60 * sf. With sf = 1 the rectangle spans x 0 to 338 and y 0 to 58.
    ''' </summary>
    Private Sub LabelHelp_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles LabelHelp.Paint
        e.Graphics.DrawRectangle(Pens.Black, 0, 0, CInt(340 * sf) - 2, CInt(60 * sf) - 2)
        ' These two lines sit one pixel outside the rectangle on the bottom (y = 60 * sf - 1) and
        ' right (x = 340 * sf - 1), so those edges are two pixels thick while the top and left
        ' stay one pixel. With sf = 1 they fall at y = 59 and x = 339. CInt rounds each product
        ' before the subtraction, so with sf = 1.25 the right line is at 425 - 1 = 424.
        e.Graphics.DrawLine(Pens.Black, 1, CInt(60 * sf) - 1, CInt(340 * sf) - 1, CInt(60 * sf) - 1)
        e.Graphics.DrawLine(Pens.Black, CInt(340 * sf) - 1, 1, CInt(340 * sf) - 1, CInt(60 * sf) - 1)
    End Sub

    ''' <summary>
    ''' Calls ComputerChecksForAction on a tick and then switches TimerDelay off, so another round
    ''' needs Enabled to be set to True again.
    ''' </summary>
    Private Sub TimerDelay_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerDelay.Tick
        ' Set before the call so the wait cursor shows while ComputerChecksForAction runs; this
        ' handler never sets it back.
        Me.Cursor = Cursors.WaitCursor
        ComputerChecksForAction()
        ' Disabling comes after the call. If ComputerChecksForAction sets TimerDelay.Enabled to
        ' True, this line turns it off again. If the call throws, this line is skipped and the
        ' timer keeps ticking.
        TimerDelay.Enabled = False
    End Sub

    ''' <summary>
    ''' Each MouseEnter handler swaps in the _hl variant of its button image, and the matching
    ''' MouseLeave handler below restores the plain one. Both sides must test the same state, or the
    ''' button is left showing the image for the wrong state after hover.
    ''' </summary>
    Private Sub PictureBoxExitGame_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxExitGame.MouseEnter
        PictureBoxExitGame.Image = My.Resources.ExitGame_hl
    End Sub

    ''' <summary>
    ''' The Help button's image follows LabelHelp.Visible rather than a separate flag, so it shows
    ''' HelpOn while the help label is on screen.
    ''' </summary>
    Private Sub PictureBoxHelp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxHelp.MouseEnter
        If LabelHelp.Visible = True Then
            PictureBoxHelp.Image = My.Resources.HelpOn_hl
        Else
            PictureBoxHelp.Image = My.Resources.HelpOff_hl
        End If
    End Sub

    ''' <summary>
    ''' Picks between the two sound images by SoundOn, the same flag PictureBoxSound_MouseLeave
    ''' tests.
    ''' </summary>
    Private Sub PictureBoxSound_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxSound.MouseEnter
        If SoundOn Then
            PictureBoxSound.Image = My.Resources.SoundOn_hl
        Else
            PictureBoxSound.Image = My.Resources.SoundOff_hl
        End If
    End Sub

    Private Sub PictureBoxMiniUnitInfo_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxMiniUnitInfo.MouseEnter
        If MiniUnitInfoOn Then
            PictureBoxMiniUnitInfo.Image = My.Resources.MiniUnitInfoOn_hl
        Else
            PictureBoxMiniUnitInfo.Image = My.Resources.MiniUnitInfoOff_hl
        End If
    End Sub

    Private Sub PictureBoxStatus_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxStatus.MouseEnter
        PictureBoxStatus.Image = My.Resources.Status_hl
    End Sub

    Private Sub PictureBoxExitGame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxExitGame.MouseLeave
        PictureBoxExitGame.Image = My.Resources.ExitGame
    End Sub

    ''' <summary>
    ''' Mirrors PictureBoxHelp_MouseEnter with the plain images. Because both test
    ''' LabelHelp.Visible, a help label shown or hidden during hover is reflected when the pointer
    ''' leaves.
    ''' </summary>
    Private Sub PictureBoxHelp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxHelp.MouseLeave
        If LabelHelp.Visible = True Then
            PictureBoxHelp.Image = My.Resources.HelpOn
        Else
            PictureBoxHelp.Image = My.Resources.HelpOff
        End If
    End Sub

    Private Sub PictureBoxSound_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxSound.MouseLeave
        If SoundOn Then
            PictureBoxSound.Image = My.Resources.SoundOn
        Else
            PictureBoxSound.Image = My.Resources.SoundOff
        End If
    End Sub

    Private Sub PictureBoxMiniUnitInfo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxMiniUnitInfo.MouseLeave
        If MiniUnitInfoOn Then
            PictureBoxMiniUnitInfo.Image = My.Resources.MiniUnitInfoOn
        Else
            PictureBoxMiniUnitInfo.Image = My.Resources.MiniUnitInfoOff
        End If
    End Sub

    Private Sub PictureBoxStatus_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxStatus.MouseLeave
        PictureBoxStatus.Image = My.Resources.Status
    End Sub

    ''' <summary>
    ''' Marks the top-left outer corner of box 1, cell (0,0), which is the top-left corner of the
    ''' block centred on (7,7). The mark is blue when the centre's state is 3, 4, 5 or 17 and red
    ''' when it is 9, 10, 11 or 19. Unlike box 15, this handler draws without first testing its own
    ''' cell for 14 or 15.
    ''' </summary>
    Public Sub PictureBoxField1m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1.Paint
        ' There is no Case Else, so any state outside the two lists, 0 included, draws no bracket.
        Select Case FieldState(7, 7)
            Case 3, 4, 5, 17
                ' Draws two L-shapes. The outer one runs along x = 1 and y = 1 with arms from 1 to
                ' 8, and the inner one is shifted one pixel right and down (2 to 9). Together they
                ' form a two-pixel-thick bracket hugging the top-left corner.
                e.Graphics.DrawLine(Pens.Blue, 1, 8, 1, 1)
                e.Graphics.DrawLine(Pens.Blue, 1, 1, 8, 1)
                e.Graphics.DrawLine(Pens.Blue, 2, 9, 2, 2)
                e.Graphics.DrawLine(Pens.Blue, 2, 2, 9, 2)
            Case 9, 10, 11, 19
                e.Graphics.DrawLine(Pens.Red, 1, 8, 1, 1)
                e.Graphics.DrawLine(Pens.Red, 1, 1, 8, 1)
                e.Graphics.DrawLine(Pens.Red, 2, 9, 2, 2)
                e.Graphics.DrawLine(Pens.Red, 2, 2, 9, 2)
        End Select
    End Sub

    ''' <summary>
    ''' Bottom-left corner of the (7,7) block, cell (0,14). The whole mark is skipped when this
    ''' cell's own state is 14 or 15. VB's And evaluates both comparisons; any other value, 0
    ''' included, lets the centre's state decide.
    ''' </summary>
    Public Sub PictureBoxField15m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField15.Paint
        If FieldState(0, 14) <> 14 And FieldState(0, 14) <> 15 Then
            Select Case FieldState(7, 7)
                Case 3, 4, 5, 17
                    ' Coordinates are measured up from the bottom edge. With FieldSideLength = 20
                    ' the outer L runs up x = 1 from y = 11 to 18, then along y = 18 from x = 1 to
                    ' 8; the inner L sits one pixel up and right.
                    e.Graphics.DrawLine(Pens.Blue, 1, FieldSideLength - 9, 1, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 1, FieldSideLength - 2, 8, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, FieldSideLength - 10, 2, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, 2, FieldSideLength - 3, 9, FieldSideLength - 3)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, 1, FieldSideLength - 9, 1, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 1, FieldSideLength - 2, 8, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 2, FieldSideLength - 10, 2, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, 2, FieldSideLength - 3, 9, FieldSideLength - 3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Top-left corner of the block centred on (7,22), cell (0,15). It reuses box 1's coordinates
    ''' because it is the same corner of a different block, and it has the same 14/15 guard on its
    ''' own cell as box 15.
    ''' </summary>
    Public Sub PictureBoxField16m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField16.Paint
        If FieldState(0, 15) <> 14 And FieldState(0, 15) <> 15 Then
            Select Case FieldState(7, 22)
                Case 3, 4, 5, 17
                    e.Graphics.DrawLine(Pens.Blue, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Blue, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Blue, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, 2, 9, 2)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Red, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Red, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Red, 2, 2, 9, 2)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Bottom-left corner of the (7,22) block, cell (0,29). It uses box 15's geometry but, like box
    ''' 1, has no guard on its own cell's state.
    ''' </summary>
    Public Sub PictureBoxField30m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField30.Paint
        Select Case FieldState(7, 22)
            Case 3, 4, 5, 17
                e.Graphics.DrawLine(Pens.Blue, 1, FieldSideLength - 9, 1, FieldSideLength - 2)
                e.Graphics.DrawLine(Pens.Blue, 1, FieldSideLength - 2, 8, FieldSideLength - 2)
                e.Graphics.DrawLine(Pens.Blue, 2, FieldSideLength - 10, 2, FieldSideLength - 3)
                e.Graphics.DrawLine(Pens.Blue, 2, FieldSideLength - 3, 9, FieldSideLength - 3)
            Case 9, 10, 11, 19
                e.Graphics.DrawLine(Pens.Red, 1, FieldSideLength - 9, 1, FieldSideLength - 2)
                e.Graphics.DrawLine(Pens.Red, 1, FieldSideLength - 2, 8, FieldSideLength - 2)
                e.Graphics.DrawLine(Pens.Red, 2, FieldSideLength - 10, 2, FieldSideLength - 3)
                e.Graphics.DrawLine(Pens.Red, 2, FieldSideLength - 3, 9, FieldSideLength - 3)
        End Select
    End Sub

    ''' <summary>
    ''' Top-right corner of the (7,7) block, cell (14,0). This is box 1's bracket mirrored left to
    ''' right: x is counted back from FieldSideLength while y stays at 1 and 2.
    ''' </summary>
    Public Sub PictureBoxField421m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField421.Paint
        If FieldState(14, 0) <> 14 And FieldState(14, 0) <> 15 Then
            Select Case FieldState(7, 7)
                Case 3, 4, 5, 17
                    ' With FieldSideLength = 20 the outer L runs along y = 1 from x = 11 to 18 and
                    ' down x = 18 from y = 1 to 8; the inner one sits one pixel left and down.
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 9, 1, FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 2, 1, FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 10, 2, FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 3, 2, FieldSideLength - 3, 9)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 9, 1, FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 2, 1, FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 10, 2, FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 3, 2, FieldSideLength - 3, 9)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Bottom-right corner of the (7,7) block, cell (14,14), with both coordinates counted back
    ''' from FieldSideLength.
    ''' </summary>
    Public Sub PictureBoxField435m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField435.Paint
        If FieldState(14, 14) <> 14 And FieldState(14, 14) <> 15 Then
            Select Case FieldState(7, 7)
                Case 3, 4, 5, 17
                    ' With FieldSideLength = 20 the outer arms meet at (18,18), one running left
                    ' to x = 11 and one up to y = 11; the inner pair meets at (17,17).
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 2, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 3, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 2, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 3, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Top-right corner of the (7,22) block, cell (14,15), using box 421's geometry.
    ''' </summary>
    Public Sub PictureBoxField436m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField436.Paint
        If FieldState(14, 15) <> 14 And FieldState(14, 15) <> 15 Then
            Select Case FieldState(7, 22)
                Case 3, 4, 5, 17
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 9, 1, FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 2, 1, FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 10, 2, FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 3, 2, FieldSideLength - 3, 9)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 9, 1, FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 2, 1, FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 10, 2, FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 3, 2, FieldSideLength - 3, 9)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Bottom-right corner of the (7,22) block, cell (14,29), using box 435's geometry.
    ''' </summary>
    Public Sub PictureBoxField450m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField450.Paint
        If FieldState(14, 29) <> 14 And FieldState(14, 29) <> 15 Then
            Select Case FieldState(7, 22)
                Case 3, 4, 5, 17
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 2, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 3, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 2, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 3, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Top-left corner of the block centred on (22,7), cell (15,0). Blocks meet between indices 14
    ''' and 15, so this box lies next to box 421, which marks the neighbouring block from its own
    ''' centre.
    ''' </summary>
    Public Sub PictureBoxField451m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField451.Paint
        If FieldState(15, 0) <> 14 And FieldState(15, 0) <> 15 Then
            Select Case FieldState(22, 7)
                Case 3, 4, 5, 17
                    e.Graphics.DrawLine(Pens.Blue, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Blue, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Blue, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, 2, 9, 2)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Red, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Red, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Red, 2, 2, 9, 2)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Bottom-left corner of the (22,7) block, cell (15,14), drawn like box 15.
    ''' </summary>
    Public Sub PictureBoxField465m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField465.Paint
        If FieldState(15, 14) <> 14 And FieldState(15, 14) <> 15 Then
            Select Case FieldState(22, 7)
                Case 3, 4, 5, 17
                    e.Graphics.DrawLine(Pens.Blue, 1, FieldSideLength - 9, 1, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 1, FieldSideLength - 2, 8, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, FieldSideLength - 10, 2, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, 2, FieldSideLength - 3, 9, FieldSideLength - 3)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, 1, FieldSideLength - 9, 1, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 1, FieldSideLength - 2, 8, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 2, FieldSideLength - 10, 2, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, 2, FieldSideLength - 3, 9, FieldSideLength - 3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Top-left corner of the block centred on (22,22), cell (15,15), with the same guard on its
    ''' own state as the others in this block.
    ''' </summary>
    Public Sub PictureBoxField466m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField466.Paint
        If FieldState(15, 15) <> 14 And FieldState(15, 15) <> 15 Then
            Select Case FieldState(22, 22)
                Case 3, 4, 5, 17
                    e.Graphics.DrawLine(Pens.Blue, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Blue, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Blue, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, 2, 9, 2)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, 1, 8, 1, 1)
                    e.Graphics.DrawLine(Pens.Red, 1, 1, 8, 1)
                    e.Graphics.DrawLine(Pens.Red, 2, 9, 2, 2)
                    e.Graphics.DrawLine(Pens.Red, 2, 2, 9, 2)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Bottom-left corner of the (22,22) block, cell (15,29).
    ''' </summary>
    Public Sub PictureBoxField480m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField480.Paint
        If FieldState(15, 29) <> 14 And FieldState(15, 29) <> 15 Then
            Select Case FieldState(22, 22)
                Case 3, 4, 5, 17
                    e.Graphics.DrawLine(Pens.Blue, 1, FieldSideLength - 9, 1, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 1, FieldSideLength - 2, 8, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, 2, FieldSideLength - 10, 2, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, 2, FieldSideLength - 3, 9, FieldSideLength - 3)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, 1, FieldSideLength - 9, 1, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 1, FieldSideLength - 2, 8, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, 2, FieldSideLength - 10, 2, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, 2, FieldSideLength - 3, 9, FieldSideLength - 3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Top-right corner of the (22,7) block, cell (29,0), mirrored like box 421.
    ''' </summary>
    Public Sub PictureBoxField871m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField871.Paint
        If FieldState(29, 0) <> 14 And FieldState(29, 0) <> 15 Then
            Select Case FieldState(22, 7)
                Case 3, 4, 5, 17
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 9, 1, FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 2, 1, FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 10, 2, FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 3, 2, FieldSideLength - 3, 9)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 9, 1, FieldSideLength - 2, 1)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 2, 1, FieldSideLength - 2, 8)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 10, 2, FieldSideLength - 3, 2)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 3, 2, FieldSideLength - 3, 9)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Bottom-right corner of the (22,7) block, cell (29,14), drawn like box 435. Each corner
    ''' handler repeats the same Select Case, so changing the colour lists means changing every one
    ''' of them.
    ''' </summary>
    Public Sub PictureBoxField885m_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField885.Paint
        If FieldState(29, 14) <> 14 And FieldState(29, 14) <> 15 Then
            Select Case FieldState(22, 7)
                Case 3, 4, 5, 17
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 2, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Blue, FieldSideLength - 3, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3)
                Case 9, 10, 11, 19
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 2, FieldSideLength - 9, FieldSideLength - 2, FieldSideLength - 2)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3, FieldSideLength - 3)
                    e.Graphics.DrawLine(Pens.Red, FieldSideLength - 3, FieldSideLength - 10, FieldSideLength - 3, FieldSideLength - 3)
            End Select
        End If
    End Sub

End Class
