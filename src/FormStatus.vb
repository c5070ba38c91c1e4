''' <summary>
''' A square panel that sets out matching blue and red figures row by row, with a caption in the
''' middle column, and closes by mouse or keyboard. Load sizes the form from script.ScreenWidth and
''' script.ScreenHeight, scales every label by script.sf, and fills the captions in the language
''' chosen by script.Language. Paint works out the same side length again to draw the frame, so Load
''' and Paint must choose the same branch for any screen. The key handler and the close picture
''' share one closing routine, which plays a sound and then calls Close.
''' </summary>
Public Class FormStatus
    Private Sub FormStatus_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape, Return and Space are forwarded to the close picture's click handler, which takes
        ' a plain EventArgs, so the KeyEventArgs passes through unchanged and the same sound plays
        ' as for a mouse click.
        If e.KeyCode = Keys.Escape Or e.KeyCode = Keys.Return Or e.KeyCode = Keys.Space Then PictureBoxClose_Click(sender, e)
    End Sub

    Private Sub FormStatus_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The panel sits inside a 16:10 area of the screen. A screen narrower than 16:10 sets that
        ' area by its width, and the area is centred vertically. The form is a square half the
        ' area's width, placed a quarter of the way in. For example, 1280x1024 gives a ratio of
        ' 1.25, so the area is 1280x800 with its top at (1024-800)/2 = 112, and the form is
        ' 640x640 at (320, 112).
        If script.ScreenWidth / script.ScreenHeight < 1.6 Then
            Me.SetBounds(CInt(script.ScreenWidth / 4), CInt((script.ScreenHeight - script.ScreenWidth / 1.6) / 2), CInt(script.ScreenWidth / 2), CInt(script.ScreenWidth / 2))
        Else
            ' A screen 16:10 or wider sets the area by its height: H*1.6 wide, centred
            ' horizontally, with the form at the area's left edge plus a quarter of its width, at
            ' top 0. For example, 1920x1080 gives an area 1728 wide, left offset (1920-1728)/2 =
            ' 96, so the form is 864x864 at x = 96 + 432 = 528.
            Me.SetBounds(CInt((script.ScreenWidth - script.ScreenHeight * 1.6) / 2 + script.ScreenHeight * 1.6 / 4), 0, CInt(script.ScreenHeight * 1.6 / 2), CInt(script.ScreenHeight * 1.6 / 2))
        End If

        ' Each row has three columns on a 400-unit design grid, all multiplied by script.sf. Blue
        ' sits at 0 and is 100 wide, the caption sits at 100 and is 200 wide, and red sits at 300
        ' and is 100 wide. Value labels are 32 tall in 16pt type, and captions are 24 tall in 8pt
        ' type. Each new Font keeps the label's existing style.
        LabelBlueBases.SetBounds(0, CInt(10 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelBlueBases.Font = New Font("Arial Black", 16 * script.sf, LabelBlueBases.Font.Style)
        LabelBases.SetBounds(CInt(100 * script.sf), CInt(10 * script.sf), CInt(200 * script.sf), CInt(24 * script.sf)) : LabelBases.Font = New Font("Arial Black", 8 * script.sf, LabelBases.Font.Style)
        LabelRedBases.SetBounds(CInt(300 * script.sf), CInt(10 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelRedBases.Font = New Font("Arial Black", 16 * script.sf, LabelRedBases.Font.Style)

        LabelBlueResources.SetBounds(0, CInt(47 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelBlueResources.Font = New Font("Arial Black", 16 * script.sf, LabelBlueResources.Font.Style)
        LabelResources.SetBounds(CInt(100 * script.sf), CInt(47 * script.sf), CInt(200 * script.sf), CInt(24 * script.sf)) : LabelResources.Font = New Font("Arial Black", 8 * script.sf, LabelResources.Font.Style)
        LabelRedResources.SetBounds(CInt(300 * script.sf), CInt(47 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelRedResources.Font = New Font("Arial Black", 16 * script.sf, LabelRedResources.Font.Style)

        LabelBlueSupplyRate.SetBounds(0, CInt(84 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelBlueSupplyRate.Font = New Font("Arial Black", 16 * script.sf, LabelBlueSupplyRate.Font.Style)
        LabelResourceIncrease.SetBounds(CInt(100 * script.sf), CInt(84 * script.sf), CInt(200 * script.sf), CInt(24 * script.sf)) : LabelResourceIncrease.Font = New Font("Arial Black", 8 * script.sf, LabelResourceIncrease.Font.Style)
        LabelRedSupplyRate.SetBounds(CInt(300 * script.sf), CInt(84 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelRedSupplyRate.Font = New Font("Arial Black", 16 * script.sf, LabelRedSupplyRate.Font.Style)

        ' Row tops usually step by 37 units, but this row sits 42 below the one before, leaving an
        ' extra gap. The same wider step appears before the offensive-potential and advantage
        ' rows.
        LabelBlueUnits.SetBounds(0, CInt(126 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelBlueUnits.Font = New Font("Arial Black", 16 * script.sf, LabelBlueUnits.Font.Style)
        LabelUnits.SetBounds(CInt(100 * script.sf), CInt(126 * script.sf), CInt(200 * script.sf), CInt(24 * script.sf)) : LabelUnits.Font = New Font("Arial Black", 8 * script.sf, LabelUnits.Font.Style)
        LabelRedUnits.SetBounds(CInt(300 * script.sf), CInt(126 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelRedUnits.Font = New Font("Arial Black", 16 * script.sf, LabelRedUnits.Font.Style)

        LabelBlueAttackersDefenders.SetBounds(0, CInt(163 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelBlueAttackersDefenders.Font = New Font("Arial Black", 16 * script.sf, LabelBlueAttackersDefenders.Font.Style)
        LabelAttackersDefenders.SetBounds(CInt(100 * script.sf), CInt(163 * script.sf), CInt(200 * script.sf), CInt(24 * script.sf)) : LabelAttackersDefenders.Font = New Font("Arial Black", 8 * script.sf, LabelAttackersDefenders.Font.Style)
        LabelRedAttackersDefenders.SetBounds(CInt(300 * script.sf), CInt(163 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelRedAttackersDefenders.Font = New Font("Arial Black", 16 * script.sf, LabelRedAttackersDefenders.Font.Style)

        LabelBlueOffensivePotential.SetBounds(0, CInt(205 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelBlueOffensivePotential.Font = New Font("Arial Black", 16 * script.sf, LabelBlueOffensivePotential.Font.Style)
        LabelOffensivePotential.SetBounds(CInt(100 * script.sf), CInt(205 * script.sf), CInt(200 * script.sf), CInt(24 * script.sf)) : LabelOffensivePotential.Font = New Font("Arial Black", 8 * script.sf, LabelOffensivePotential.Font.Style)
        LabelRedOffensivePotential.SetBounds(CInt(300 * script.sf), CInt(205 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelRedOffensivePotential.Font = New Font("Arial Black", 16 * script.sf, LabelRedOffensivePotential.Font.Style)

        LabelBlueDefensivePotential.SetBounds(0, CInt(242 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelBlueDefensivePotential.Font = New Font("Arial Black", 16 * script.sf, LabelBlueDefensivePotential.Font.Style)
        LabelDefensivePotential.SetBounds(CInt(100 * script.sf), CInt(242 * script.sf), CInt(200 * script.sf), CInt(24 * script.sf)) : LabelDefensivePotential.Font = New Font("Arial Black", 8 * script.sf, LabelDefensivePotential.Font.Style)
        LabelRedDefensivePotential.SetBounds(CInt(300 * script.sf), CInt(242 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelRedDefensivePotential.Font = New Font("Arial Black", 16 * script.sf, LabelRedDefensivePotential.Font.Style)

        LabelBlueMobility.SetBounds(0, CInt(279 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelBlueMobility.Font = New Font("Arial Black", 16 * script.sf, LabelBlueMobility.Font.Style)
        LabelMobility.SetBounds(CInt(100 * script.sf), CInt(279 * script.sf), CInt(200 * script.sf), CInt(24 * script.sf)) : LabelMobility.Font = New Font("Arial Black", 8 * script.sf, LabelMobility.Font.Style)
        LabelRedMobility.SetBounds(CInt(300 * script.sf), CInt(279 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelRedMobility.Font = New Font("Arial Black", 16 * script.sf, LabelRedMobility.Font.Style)

        LabelBlueEnergy.SetBounds(0, CInt(316 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelBlueEnergy.Font = New Font("Arial Black", 16 * script.sf, LabelBlueEnergy.Font.Style)
        LabelEnergy.SetBounds(CInt(100 * script.sf), CInt(316 * script.sf), CInt(200 * script.sf), CInt(24 * script.sf)) : LabelEnergy.Font = New Font("Arial Black", 8 * script.sf, LabelEnergy.Font.Style)
        LabelRedEnergy.SetBounds(CInt(300 * script.sf), CInt(316 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelRedEnergy.Font = New Font("Arial Black", 16 * script.sf, LabelRedEnergy.Font.Style)

        ' The advantage row uses 20pt value fonts in the same 32-unit label height, making it the
        ' most prominent row.
        LabelBlueAdvantage.SetBounds(0, CInt(358 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelBlueAdvantage.Font = New Font("Arial Black", 20 * script.sf, LabelBlueAdvantage.Font.Style)
        LabelAdvantage.SetBounds(CInt(100 * script.sf), CInt(358 * script.sf), CInt(200 * script.sf), CInt(24 * script.sf)) : LabelAdvantage.Font = New Font("Arial Black", 8 * script.sf, LabelAdvantage.Font.Style)
        LabelRedAdvantage.SetBounds(CInt(300 * script.sf), CInt(358 * script.sf), CInt(100 * script.sf), CInt(32 * script.sf)) : LabelRedAdvantage.Font = New Font("Arial Black", 20 * script.sf, LabelRedAdvantage.Font.Style)


        ' The close picture is 15 units square at x = 380, so it ends at 395, inside the 400-unit
        ' grid at the top-right corner above the red column.
        PictureBoxClose.SetBounds(CInt(380 * script.sf), CInt(5 * script.sf), CInt(15 * script.sf), CInt(15 * script.sf))

        ' Languages 0 to 3 pick resource strings with the matching numeric suffix. Any other value
        ' skips every case and leaves the captions with whatever text they already hold.
        Select Case script.Language
            Case 0
                LabelBases.Text = My.Resources.Bases0
                LabelResources.Text = My.Resources.Resources0
                LabelResourceIncrease.Text = My.Resources.ResourceIncrease0
                LabelUnits.Text = My.Resources.Units0
                ' This row shows two figures, so its caption joins both resource words with a
                ' slash.
                LabelAttackersDefenders.Text = My.Resources.Attackers0 & "/" & My.Resources.Defenders0
                LabelOffensivePotential.Text = My.Resources.OffensivePotential0
                LabelDefensivePotential.Text = My.Resources.DefensivePotential0
                LabelMobility.Text = My.Resources.Mobility0
                LabelEnergy.Text = My.Resources.Energy0
                LabelAdvantage.Text = My.Resources.Advantage0
            Case 1
                LabelBases.Text = My.Resources.Bases1
                LabelResources.Text = My.Resources.Resources1
                LabelResourceIncrease.Text = My.Resources.ResourceIncrease1
                LabelUnits.Text = My.Resources.Units1
                LabelAttackersDefenders.Text = My.Resources.Attackers1 & "/" & My.Resources.Defenders1
                LabelOffensivePotential.Text = My.Resources.OffensivePotential1
                LabelDefensivePotential.Text = My.Resources.DefensivePotential1
                LabelMobility.Text = My.Resources.Mobility1
                LabelEnergy.Text = My.Resources.Energy1
                LabelAdvantage.Text = My.Resources.Advantage1
            Case 2
                LabelBases.Text = My.Resources.Bases2
                LabelResources.Text = My.Resources.Resources2
                LabelResourceIncrease.Text = My.Resources.ResourceIncrease2
                LabelUnits.Text = My.Resources.Units2
                LabelAttackersDefenders.Text = My.Resources.Attackers2 & "/" & My.Resources.Defenders2
                LabelOffensivePotential.Text = My.Resources.OffensivePotential2
                LabelDefensivePotential.Text = My.Resources.DefensivePotential2
                LabelMobility.Text = My.Resources.Mobility2
                LabelEnergy.Text = My.Resources.Energy2
                LabelAdvantage.Text = My.Resources.Advantage2
            Case 3
                LabelBases.Text = My.Resources.Bases3
                LabelResources.Text = My.Resources.Resources3
                LabelResourceIncrease.Text = My.Resources.ResourceIncrease3
                LabelUnits.Text = My.Resources.Units3
                LabelAttackersDefenders.Text = My.Resources.Attackers3 & "/" & My.Resources.Defenders3
                LabelOffensivePotential.Text = My.Resources.OffensivePotential3
                LabelDefensivePotential.Text = My.Resources.DefensivePotential3
                LabelMobility.Text = My.Resources.Mobility3
                LabelEnergy.Text = My.Resources.Energy3
                LabelAdvantage.Text = My.Resources.Advantage3
        End Select
    End Sub

    ''' <summary>
    ''' The side length S here must equal the form size set in Load: W/2 when narrower than 16:10,
    ''' and H*1.6/2 otherwise. The rectangle covers pixels 1 to S-2. The two extra lines at S-1 run
    ''' from 2 to S-1, one along the bottom and one down the right, doubling those edges. For
    ''' example, with S = 640 the rectangle ends at 638 and both lines sit at 639.
    ''' </summary>
    Private Sub FormStatus_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If script.ScreenWidth / script.ScreenHeight < 1.6 Then
            ' Both DrawRectangle and DrawLine use the built-in black pen, which is one pixel wide,
            ' so the one-pixel offsets above give exactly two-pixel bottom and right edges.
            e.Graphics.DrawRectangle(Pens.Black, 1, 1, CInt(script.ScreenWidth / 2 - 3), CInt(script.ScreenWidth / 2 - 3))
            e.Graphics.DrawLine(Pens.Black, 2, CInt(script.ScreenWidth / 2 - 1), CInt(script.ScreenWidth / 2 - 1), CInt(script.ScreenWidth / 2 - 1))
            e.Graphics.DrawLine(Pens.Black, CInt(script.ScreenWidth / 2 - 1), 2, CInt(script.ScreenWidth / 2 - 1), CInt(script.ScreenWidth / 2 - 1))
        Else
            e.Graphics.DrawRectangle(Pens.Black, 1, 1, CInt(script.ScreenHeight * 1.6 / 2 - 3), CInt(script.ScreenHeight * 1.6 / 2 - 3))
            e.Graphics.DrawLine(Pens.Black, 2, CInt(script.ScreenHeight * 1.6 / 2 - 1), CInt(script.ScreenHeight * 1.6 / 2 - 1), CInt(script.ScreenHeight * 1.6 / 2 - 1))
            e.Graphics.DrawLine(Pens.Black, CInt(script.ScreenHeight * 1.6 / 2 - 1), 2, CInt(script.ScreenHeight * 1.6 / 2 - 1), CInt(script.ScreenHeight * 1.6 / 2 - 1))
        End If
    End Sub

    ''' <summary>
    ''' Close ends ShowDialog; a form shown modally is not disposed by it, so the same instance
    ''' can be shown again. Hide would leave the board disabled under mono.
    ''' </summary>
    Private Sub PictureBoxClose_Click(sender As Object, e As System.EventArgs) Handles PictureBoxClose.Click
        ' Every way of closing reaches this call, by mouse or by key, so the sound always comes
        ' before Close.
        PlaySound(My.Resources.ClickDouble)
        Me.Close()
    End Sub
    ''' <summary>
    ''' While the pointer is over the close picture, it shows the highlighted image.
    ''' </summary>
    Private Sub PictureBoxClose_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxClose.MouseEnter
        PictureBoxClose.Image = My.Resources.ExitGame_hl
    End Sub
    Private Sub PictureBoxClose_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxClose.MouseLeave
        ' Leaving the picture puts back the normal image, so the highlight lasts only as long as
        ' the hover.
        PictureBoxClose.Image = My.Resources.ExitGame
    End Sub
End Class
