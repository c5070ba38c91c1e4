' Sizes the game window to the full screen, lays a 60 by 30 grid of board cells and a status panel
' inside a centred area with a 1.6 width-to-height ratio, and scales every status control from an
' 800 by 100 design layout by the factor sf. Tooltips and the capitulate text are then filled from
' resources chosen by script.Language, and the game state is either loaded or freshly set
' according to script.GameNumber and whether that slot's save file exists. All shared state (cell
' array, screen size, cell size, settings) lives on script, so SetObjects must run before the
' layout and the value setup comes last, once the controls are in place.
Partial Public Class FormGame
    Inherits Form

    ''' <summary>
    ''' Runs once, on the Load event, before the form is first shown, so all sizing, tooltips and
    ''' game values are in place before the first paint.
    ''' </summary>
    Private Sub FormGame_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs before any layout. The grid loops below call SetBounds on every script.Field(i, j),
        ' and any entry that is still Nothing there would throw a NullReferenceException.
        script.SetObjects()

        ' The form starts at the top-left corner and covers the whole screen; the board and panel
        ' are placed inside it by the offsets computed below.
        Me.SetBounds(0, 0, script.ScreenWidth, script.ScreenHeight)
        ' The form sees every key first, so FormGame_KeyUp runs whichever board cell has focus.
        Me.KeyPreview = True

        ' The "/" operator divides as Double, so the ratio is fractional. Below 1.6 the screen is
        ' narrower than the target shape: the board spans the full width and is centred
        ' vertically. At 1.6 or wider the Else branch sizes from the height and centres
        ' horizontally. A ratio of exactly 1.6 takes the Else branch.
        If script.ScreenWidth / script.ScreenHeight < 1.6 Then
            ' i is the column (60 of them) and j the row (30), so Field is indexed as (column,
            ' row).
            For i = 0 To 59
                For j = 0 To 29
                    ' FieldSideLength is used here as it already stands and is not recalculated in
                    ' this branch. x adds half of ScreenWidth Mod 60 to each column; y adds a
                    ' quarter of that remainder plus half of the spare height above a W/1.6 area.
                    ' On 1280x1024: 1280 Mod 60 = 20, so x gets +10; 1280/1.6 = 800, (1024 -
                    ' 800)/2 = 112, so y gets 5 + 112 = 117. SetBounds takes Integers, and the
                    ' Double sums are converted implicitly with round-to-even.
                    script.Field(i, j).SetBounds(script.FieldSideLength * i + (script.ScreenWidth Mod 60) / 2, script.FieldSideLength * j + (script.ScreenWidth Mod 60) / 4 + (script.ScreenHeight - script.ScreenWidth / 1.6) / 2, script.FieldSideLength, script.FieldSideLength)
                Next
            Next
        Else
            ' The usable width is H*1.6 and Int floors it over 60 columns. On 1920x1080: 1080*1.6
            ' = 1728, 1728/60 = 28.8, so the side becomes 28. The grid is then 1680 wide and 840
            ' tall.
            script.FieldSideLength = Int(script.ScreenHeight * 1.6 / 60)
            For i = 0 To 59
                For j = 0 To 29
                    ' The Mod is applied to H*1.6 because * binds tighter than Mod. Continuing
                    ' 1920x1080: 1728 Mod 60 = 48, which is exactly the 1728 - 1680 pixels left
                    ' over, so half of it (24) plus the side margin (1920 - 1728)/2 = 96 gives a
                    ' first column at x = 120. The first row sits at y = 48/4 = 12, so the grid
                    ' ends at 852 and leaves the bottom of the screen free for the status panel.
                    script.Field(i, j).SetBounds(script.FieldSideLength * i + ((script.ScreenHeight * 1.6) Mod 60) / 2 + (script.ScreenWidth - script.ScreenHeight * 1.6) / 2, script.FieldSideLength * j + (script.ScreenHeight * 1.6 Mod 60) / 4, script.FieldSideLength, script.FieldSideLength)
                Next
            Next
        End If


        ' The panel is placed with the same ratio test as the grid, so the two stay in the same
        ' layout mode.
        If script.ScreenWidth / script.ScreenHeight < 1.6 Then
            ' The panel is full width and W/8 tall, starting W/2 below the top of the centred
            ' W/1.6 area. Because W/2 + W/8 = W/1.6, its bottom lines up with that area's bottom.
            ' On 1280x1024: y = 112 + 640 = 752, height 160, bottom at 912 = 112 + 800.
            PanelStatusScreen.SetBounds(0, CInt((script.ScreenHeight - script.ScreenWidth / 1.6) / 2) + script.ScreenWidth / 2, script.ScreenWidth, script.ScreenWidth / 8)
        Else
            ' The panel shares the board's centred width H*1.6 and takes the bottom H*1.6/8 of the
            ' screen. On 1920x1080: x = 96, y = 1080 - 216 = 864, width 1728, height 216. That
            ' starts just below the grid's bottom edge at 852.
            PanelStatusScreen.SetBounds((script.ScreenWidth - script.ScreenHeight * 1.6) / 2, script.ScreenHeight - script.ScreenHeight * 1.6 / 8, script.ScreenHeight * 1.6, script.ScreenHeight * 1.6 / 8)
        End If

        ' sf maps an 800-unit design width onto the real panel width. On 1920x1080 that is
        ' 1728/800 = 2.16, which makes the panel's 216 pixels equal to 100 design units. The
        ' strict ">" means that at a ratio of 1.6 or narrower, sf is not assigned here and keeps
        ' whatever value it already had.
        If script.ScreenWidth / script.ScreenHeight > 1.6 Then sf = script.ScreenHeight * 1.6 / 800

        ' Only the font is scaled here. The label's position and size are not set in this method.
        LabelBluePlayerName.Font = New Font("Arial Black", 18 * sf, LabelBluePlayerName.Font.Style)

        ' From here on, each bound is a design-unit value times sf, rounded to an Integer by
        ' SetBounds. LabelVs occupies 350 to 450, the middle eighth of the 800-unit width.
        LabelVs.SetBounds(350 * sf, 0, 100 * sf, 35 * sf)
        LabelVs.Font = New Font("Arial Black", 18 * sf, LabelVs.Font.Style)

        ' With BoundsSpecified.Location only x and y are applied, so the zero width and height are
        ' ignored and the label keeps its current size.
        LabelRedPlayerName.SetBounds(445 * sf, 0, 0, 0, BoundsSpecified.Location)
        LabelRedPlayerName.Font = New Font("Arial Black", 18 * sf, LabelRedPlayerName.Font.Style)

        ' This strip uses the same left edge, top and width as LabelHelp (set below), so the two
        ' overlap in the panel's upper-left area.
        PictureBoxTurn.SetBounds(10 * sf, 39 * sf, 340 * sf, 10 * sf)

        PictureBoxStar.SetBounds(10 * sf, 2 * sf, 38 * sf, 36 * sf)

        ' It shares LabelVs's x range of 350 to 450 and sits directly beneath it, from 35 to 55.
        LabelRound.SetBounds(350 * sf, 35 * sf, 100 * sf, 20 * sf)
        LabelRound.Font = New Font("Arial Black", 10 * sf, LabelRound.Font.Style)

        PictureBoxClock.SetBounds(385 * sf, 0 * sf, 30 * sf, 10 * sf)

        ' The two logos sit at 10 to 110 and 690 to 790, each 10 units in from its edge of the
        ' 800-unit width.
        PictureBoxLogoLeft.SetBounds(10 * sf, 65 * sf, 100 * sf, 25 * sf)

        PictureBoxLogoRight.SetBounds(690 * sf, 65 * sf, 100 * sf, 25 * sf)

        ' The three advantage labels form one row around x = 400: blue from 350 to 400, a 12-unit
        ' marker from 394 to 406, and red from 400 to 450.
        LabelBlueAdvantage.SetBounds(350 * sf, 60 * sf, 50 * sf, 20 * sf)
        LabelBlueAdvantage.Font = New Font("Arial Black", 12 * sf, LabelBlueAdvantage.Font.Style)

        LabelAdvantage.SetBounds(394 * sf, 60 * sf, 12 * sf, 20 * sf)
        LabelAdvantage.Font = New Font("Arial Black", 12 * sf, LabelAdvantage.Font.Style)

        LabelRedAdvantage.SetBounds(400 * sf, 60 * sf, 50 * sf, 20 * sf)
        LabelRedAdvantage.Font = New Font("Arial Black", 12 * sf, LabelRedAdvantage.Font.Style)

        ' The Font constructor is called without a style here, so this label gets a regular style
        ' instead of keeping its current one.
        LabelHelp.SetBounds(10 * sf, 39 * sf, 340 * sf, 60 * sf)
        LabelHelp.Font = New Font("Arial", 6 * sf)

        ' Six 15-unit icons (help, sound, mini unit info, status, clock, exit) share the row at y
        ' = 83. They step by 16 units from x = 352 to 432, leaving a one-unit gap between
        ' neighbours.
        PictureBoxHelp.SetBounds(352 * sf, 83 * sf, 15 * sf, 15 * sf)

        PictureBoxSound.SetBounds(368 * sf, 83 * sf, 15 * sf, 15 * sf)

        PictureBoxMiniUnitInfo.SetBounds(384 * sf, 83 * sf, 15 * sf, 15 * sf)

        PictureBoxStatus.SetBounds(400 * sf, 83 * sf, 15 * sf, 15 * sf)

        PictureBoxClock.SetBounds(416 * sf, 83 * sf, 15 * sf, 15 * sf)

        PictureBoxExitGame.SetBounds(432 * sf, 83 * sf, 15 * sf, 15 * sf)

        ' The blue statistics run left to right from x = 113 to 348. They are destroyed and fields
        ' counts, the units total, attacker and defender counts, the O/D/M/E bars, and then bases
        ' with resources.
        PictureBoxBlueDestroyed.SetBounds(118 * sf, 64 * sf, 13 * sf, 13 * sf)

        LabelBlueDestroyed.SetBounds(113 * sf, 80 * sf, 23 * sf, 10 * sf)
        LabelBlueDestroyed.Font = New Font("Arial Black", 6 * sf, LabelBlueDestroyed.Font.Style)

        PictureBoxBlueField.SetBounds(146 * sf, 64 * sf, 13 * sf, 13 * sf)

        LabelBlueFields.SetBounds(140 * sf, 80 * sf, 26 * sf, 10 * sf)
        LabelBlueFields.Font = New Font("Arial Black", 6 * sf, LabelBlueFields.Font.Style)

        LabelBlueUnits.SetBounds(170 * sf, 72 * sf, 23 * sf, 10 * sf)
        LabelBlueUnits.Font = New Font("Arial Black", 6 * sf, LabelBlueUnits.Font.Style)

        PictureBoxBlueAttacker.SetBounds(193 * sf, 63 * sf, 13 * sf, 13 * sf)

        LabelBlueAttackers.SetBounds(206 * sf, 65 * sf, 23 * sf, 10 * sf)
        LabelBlueAttackers.Font = New Font("Arial Black", 6 * sf, LabelBlueAttackers.Font.Style)

        PictureBoxBlueDefender.SetBounds(193 * sf, 78 * sf, 13 * sf, 13 * sf)

        LabelBlueDefenders.SetBounds(206 * sf, 80 * sf, 23 * sf, 10 * sf)
        LabelBlueDefenders.Font = New Font("Arial Black", 6 * sf, LabelBlueDefenders.Font.Style)

        ' The O, D, M and E labels stack in 10-unit rows at y = 57, 67, 77 and 87. Each 4-unit bar
        ' below starts 3 units lower (60, 70, 80, 90), which centres it on its label's row: for
        ' example, 57 to 67 and 60 to 64 both centre on 62.
        LabelOBlue.SetBounds(229 * sf, 57 * sf, 10 * sf, 10 * sf)
        LabelOBlue.Font = New Font("Arial", 5 * sf, LabelOBlue.Font.Style)

        LabelDBlue.SetBounds(229 * sf, 67 * sf, 10 * sf, 10 * sf)
        LabelDBlue.Font = New Font("Arial", 5 * sf, LabelDBlue.Font.Style)

        LabelMBlue.SetBounds(229 * sf, 77 * sf, 10 * sf, 10 * sf)
        LabelMBlue.Font = New Font("Arial", 5 * sf, LabelMBlue.Font.Style)

        LabelEBlue.SetBounds(229 * sf, 87 * sf, 10 * sf, 10 * sf)
        LabelEBlue.Font = New Font("Arial", 5 * sf, LabelEBlue.Font.Style)

        PictureBoxBlueOffensive.SetBounds(239 * sf, 60 * sf, 50 * sf, 4 * sf)

        PictureBoxBlueDefensive.SetBounds(239 * sf, 70 * sf, 50 * sf, 4 * sf)

        PictureBoxBlueMobility.SetBounds(239 * sf, 80 * sf, 50 * sf, 4 * sf)

        PictureBoxBlueEnergy.SetBounds(239 * sf, 90 * sf, 50 * sf, 4 * sf)

        ' The bases image (57 to 78), the resources label (78 to 88) and the increase label (88 to
        ' 97) stack in one 55-unit column with no gaps.
        PictureBoxBlueBases.SetBounds(293 * sf, 57 * sf, 55 * sf, 21 * sf)

        LabelBlueResources.SetBounds(293 * sf, 78 * sf, 55 * sf, 10 * sf)
        LabelBlueResources.Font = New Font("Arial Black", 6 * sf, LabelBlueResources.Font.Style)

        LabelBlueResourceIncrease.SetBounds(293 * sf, 88 * sf, 55 * sf, 9 * sf)
        LabelBlueResourceIncrease.Font = New Font("Arial Black", 5 * sf, LabelBlueResourceIncrease.Font.Style)

        ' On the red side the destroyed and fields items swap order, so destroyed sits at the far
        ' right (668) and fields to its left (639).
        PictureBoxRedDestroyed.SetBounds(668 * sf, 64 * sf, 13 * sf, 13 * sf)

        LabelRedDestroyed.SetBounds(663 * sf, 80 * sf, 23 * sf, 10 * sf)
        LabelRedDestroyed.Font = New Font("Arial Black", 6 * sf, LabelRedDestroyed.Font.Style)

        PictureBoxRedField.SetBounds(639 * sf, 64 * sf, 13 * sf, 13 * sf)

        LabelRedFields.SetBounds(633 * sf, 80 * sf, 26 * sf, 10 * sf)
        LabelRedFields.Font = New Font("Arial Black", 6 * sf, LabelRedFields.Font.Style)

        ' The red units-to-bars block uses the blue block's spacing shifted by exactly 340 units
        ' (170 to 510, 193 to 533, 229 to 569, 239 to 579).
        LabelRedUnits.SetBounds(510 * sf, 72 * sf, 23 * sf, 10 * sf)
        LabelRedUnits.Font = New Font("Arial Black", 6 * sf, LabelRedUnits.Font.Style)

        PictureBoxRedAttacker.SetBounds(533 * sf, 63 * sf, 13 * sf, 13 * sf)

        LabelRedAttackers.SetBounds(546 * sf, 65 * sf, 23 * sf, 10 * sf)
        LabelRedAttackers.Font = New Font("Arial Black", 6 * sf, LabelRedAttackers.Font.Style)

        PictureBoxRedDefender.SetBounds(533 * sf, 78 * sf, 13 * sf, 13 * sf)

        LabelRedDefenders.SetBounds(546 * sf, 80 * sf, 23 * sf, 10 * sf)
        LabelRedDefenders.Font = New Font("Arial Black", 6 * sf, LabelRedDefenders.Font.Style)

        LabelORed.SetBounds(569 * sf, 57 * sf, 10 * sf, 10 * sf)
        LabelORed.Font = New Font("Arial", 5 * sf, LabelORed.Font.Style)

        LabelDRed.SetBounds(569 * sf, 67 * sf, 10 * sf, 10 * sf)
        LabelDRed.Font = New Font("Arial", 5 * sf, LabelDRed.Font.Style)

        LabelMRed.SetBounds(569 * sf, 77 * sf, 10 * sf, 10 * sf)
        LabelMRed.Font = New Font("Arial", 5 * sf, LabelMRed.Font.Style)

        LabelERed.SetBounds(569 * sf, 87 * sf, 10 * sf, 10 * sf)
        LabelERed.Font = New Font("Arial", 5 * sf, LabelERed.Font.Style)

        PictureBoxRedOffensive.SetBounds(579 * sf, 60 * sf, 50 * sf, 4 * sf)

        PictureBoxRedDefensive.SetBounds(579 * sf, 70 * sf, 50 * sf, 4 * sf)

        PictureBoxRedMobility.SetBounds(579 * sf, 80 * sf, 50 * sf, 4 * sf)

        PictureBoxRedEnergy.SetBounds(579 * sf, 90 * sf, 50 * sf, 4 * sf)

        ' The red bases column sits at 451 to 506, right beside the centre, while the blue bases
        ' column ends at 348, just left of it.
        PictureBoxRedBases.SetBounds(451 * sf, 57 * sf, 55 * sf, 21 * sf)

        LabelRedResources.SetBounds(451 * sf, 78 * sf, 55 * sf, 10 * sf)
        LabelRedResources.Font = New Font("Arial Black", 6 * sf, LabelRedResources.Font.Style)

        LabelRedResourceIncrease.SetBounds(451 * sf, 88 * sf, 55 * sf, 9 * sf)
        LabelRedResourceIncrease.Font = New Font("Arial Black", 5 * sf, LabelRedResourceIncrease.Font.Style)

        ' Only the font is set here; the text comes from the language switch below and the bounds
        ' are not set in this method.
        LabelCapitulate.Font = New Font("Arial Black", 6 * sf, LabelCapitulate.Font.Style)

        ' The difficulty label is a 32-unit square at the top right. The two attribute rows (4 to
        ' 20 and 20 to 36) fill the 100 units directly to its left.
        LabelDifficultyLevel.SetBounds(665 * sf, 4 * sf, 32 * sf, 32 * sf)
        LabelDifficultyLevel.Font = New Font("Arial Black", 18 * sf, LabelDifficultyLevel.Font.Style)

        LabelAttribute1.SetBounds(565 * sf, 4 * sf, 100 * sf, 16 * sf)
        LabelAttribute1.Font = New Font("Arial Black", 6 * sf, LabelAttribute1.Font.Style)

        LabelAttribute2.SetBounds(565 * sf, 20 * sf, 100 * sf, 16 * sf)
        LabelAttribute2.Font = New Font("Arial Black", 6 * sf, LabelAttribute2.Font.Style)

        ' The icon reflects the saved setting at load time; this method does not toggle it.
        If script.SoundOn = True Then
            PictureBoxSound.Image = My.Resources.SoundOn
        Else
            PictureBoxSound.Image = My.Resources.SoundOff
        End If

        If script.MiniUnitInfoOn = True Then
            PictureBoxMiniUnitInfo.Image = My.Resources.MiniUnitInfoOn
        Else
            PictureBoxMiniUnitInfo.Image = My.Resources.MiniUnitInfoOff
        End If

        ' Language 0 to 3 picks the resource name suffix. Any other value matches no Case, so no
        ' tooltips are set and LabelCapitulate keeps its current text. In every case the same key
        ' hints are appended: F1 help, F2 sound, F3 mini unit info, F4 status, Esc exit.
        Select Case script.Language
            Case 0
                ToolTip.SetToolTip(PictureBoxStar, My.Resources.ToolTipMoreDestroyed0)
                ' The red player's name label carries the finish-turn tooltip rather than a name
                ' description.
                ToolTip.SetToolTip(LabelRedPlayerName, My.Resources.ToolTipFinishTurn0)
                ' The turn tooltip puts BluePlayerName between two resource parts. The name is
                ' read once here, so the tooltip text does not follow later changes to the name
                ' unless other code sets it again.
                ToolTip.SetToolTip(PictureBoxTurn, My.Resources.Turn0_1 & " " & script.BluePlayerName & My.Resources.Turn0_2)
                ToolTip.SetToolTip(LabelHelp, My.Resources.ToolTipHelpWindow0)
                ToolTip.SetToolTip(PictureBoxHelp, My.Resources.ToolTipHelp0 & " (F1)")
                ToolTip.SetToolTip(PictureBoxSound, My.Resources.ToolTipSound0 & " (F2)")
                ToolTip.SetToolTip(PictureBoxStatus, My.Resources.ToolTipStatus0 & " (F4)")
                ToolTip.SetToolTip(PictureBoxMiniUnitInfo, My.Resources.ToolTipMiniUnitInfo0 & " (F3)")
                ToolTip.SetToolTip(PictureBoxExitGame, My.Resources.ToolTipExitGame0 & " (Esc)")
                ToolTip.SetToolTip(LabelBlueDestroyed, My.Resources.ToolTipDestroyed0)
                ToolTip.SetToolTip(LabelBlueFields, My.Resources.ToolTipFields0)
                ToolTip.SetToolTip(PictureBoxBlueDestroyed, My.Resources.ToolTipDestroyed0)
                ToolTip.SetToolTip(PictureBoxBlueField, My.Resources.ToolTipFields0)
                ToolTip.SetToolTip(LabelBlueUnits, My.Resources.ToolTipUnits0)
                ToolTip.SetToolTip(LabelBlueAttackers, My.Resources.ToolTipAttackers0)
                ToolTip.SetToolTip(LabelBlueDefenders, My.Resources.ToolTipDefenders0)
                ToolTip.SetToolTip(PictureBoxBlueAttacker, My.Resources.ToolTipAttackers0)
                ToolTip.SetToolTip(PictureBoxBlueDefender, My.Resources.ToolTipDefenders0)
                ToolTip.SetToolTip(LabelOBlue, My.Resources.ToolTipOffensive0)
                ToolTip.SetToolTip(LabelDBlue, My.Resources.ToolTipDefensive0)
                ToolTip.SetToolTip(LabelMBlue, My.Resources.ToolTipMobility0)
                ToolTip.SetToolTip(LabelEBlue, My.Resources.ToolTipEnergy0)
                ToolTip.SetToolTip(PictureBoxBlueOffensive, My.Resources.ToolTipOffensive0)
                ToolTip.SetToolTip(PictureBoxBlueDefensive, My.Resources.ToolTipDefensive0)
                ToolTip.SetToolTip(PictureBoxBlueMobility, My.Resources.ToolTipMobility0)
                ToolTip.SetToolTip(PictureBoxBlueEnergy, My.Resources.ToolTipEnergy0)
                ToolTip.SetToolTip(PictureBoxBlueBases, My.Resources.ToolTipBase0)
                ToolTip.SetToolTip(LabelBlueResources, My.Resources.ToolTipResources0)
                ToolTip.SetToolTip(LabelBlueResourceIncrease, My.Resources.ToolTipResourceIncrease0)
                ToolTip.SetToolTip(LabelBlueAdvantage, My.Resources.ToolTipAdvantage0)
                ToolTip.SetToolTip(LabelRedDestroyed, My.Resources.ToolTipDestroyed0)
                ToolTip.SetToolTip(LabelRedFields, My.Resources.ToolTipFields0)
                ToolTip.SetToolTip(PictureBoxRedDestroyed, My.Resources.ToolTipDestroyed0)
                ToolTip.SetToolTip(PictureBoxRedField, My.Resources.ToolTipFields0)
                ToolTip.SetToolTip(LabelRedUnits, My.Resources.ToolTipUnits0)
                ToolTip.SetToolTip(LabelRedAttackers, My.Resources.ToolTipAttackers0)
                ToolTip.SetToolTip(LabelRedDefenders, My.Resources.ToolTipDefenders0)
                ToolTip.SetToolTip(PictureBoxRedAttacker, My.Resources.ToolTipAttackers0)
                ToolTip.SetToolTip(PictureBoxRedDefender, My.Resources.ToolTipDefenders0)
                ToolTip.SetToolTip(LabelORed, My.Resources.ToolTipOffensive0)
                ToolTip.SetToolTip(LabelDRed, My.Resources.ToolTipDefensive0)
                ToolTip.SetToolTip(LabelMRed, My.Resources.ToolTipMobility0)
                ToolTip.SetToolTip(LabelERed, My.Resources.ToolTipEnergy0)
                ToolTip.SetToolTip(PictureBoxRedOffensive, My.Resources.ToolTipOffensive0)
                ToolTip.SetToolTip(PictureBoxRedDefensive, My.Resources.ToolTipDefensive0)
                ToolTip.SetToolTip(PictureBoxRedMobility, My.Resources.ToolTipMobility0)
                ToolTip.SetToolTip(PictureBoxRedEnergy, My.Resources.ToolTipEnergy0)
                ToolTip.SetToolTip(PictureBoxRedBases, My.Resources.ToolTipBase0)
                ToolTip.SetToolTip(LabelRedResources, My.Resources.ToolTipResources0)
                ToolTip.SetToolTip(LabelRedResourceIncrease, My.Resources.ToolTipResourceIncrease0)
                ToolTip.SetToolTip(LabelRedAdvantage, My.Resources.ToolTipAdvantage0)
                LabelCapitulate.Text = My.Resources.Capitulate0
                ToolTip.SetToolTip(LabelDifficultyLevel, My.Resources.DifficultyLevel0)
            ' Same assignments as case 0 with the 1 resources, except that the turn tooltip puts
            ' the name first and a single Turn1 part after it.
            Case 1
                ToolTip.SetToolTip(PictureBoxStar, My.Resources.ToolTipMoreDestroyed1)
                ToolTip.SetToolTip(LabelRedPlayerName, My.Resources.ToolTipFinishTurn1)
                ToolTip.SetToolTip(PictureBoxTurn, script.BluePlayerName & " " & My.Resources.Turn1)
                ToolTip.SetToolTip(LabelHelp, My.Resources.ToolTipHelpWindow1)
                ToolTip.SetToolTip(PictureBoxHelp, My.Resources.ToolTipHelp1 & " (F1)")
                ToolTip.SetToolTip(PictureBoxSound, My.Resources.ToolTipSound1 & " (F2)")
                ToolTip.SetToolTip(PictureBoxStatus, My.Resources.ToolTipStatus1 & " (F4)")
                ToolTip.SetToolTip(PictureBoxMiniUnitInfo, My.Resources.ToolTipMiniUnitInfo1 & " (F3)")
                ToolTip.SetToolTip(PictureBoxExitGame, My.Resources.ToolTipExitGame1 & " (Esc)")
                ToolTip.SetToolTip(LabelBlueDestroyed, My.Resources.ToolTipDestroyed1)
                ToolTip.SetToolTip(LabelBlueFields, My.Resources.ToolTipFields1)
                ToolTip.SetToolTip(PictureBoxBlueDestroyed, My.Resources.ToolTipDestroyed1)
                ToolTip.SetToolTip(PictureBoxBlueField, My.Resources.ToolTipFields1)
                ToolTip.SetToolTip(LabelBlueUnits, My.Resources.ToolTipUnits1)
                ToolTip.SetToolTip(LabelBlueAttackers, My.Resources.ToolTipAttackers1)
                ToolTip.SetToolTip(LabelBlueDefenders, My.Resources.ToolTipDefenders1)
                ToolTip.SetToolTip(PictureBoxBlueAttacker, My.Resources.ToolTipAttackers1)
                ToolTip.SetToolTip(PictureBoxBlueDefender, My.Resources.ToolTipDefenders1)
                ToolTip.SetToolTip(LabelOBlue, My.Resources.ToolTipOffensive1)
                ToolTip.SetToolTip(LabelDBlue, My.Resources.ToolTipDefensive1)
                ToolTip.SetToolTip(LabelMBlue, My.Resources.ToolTipMobility1)
                ToolTip.SetToolTip(LabelEBlue, My.Resources.ToolTipEnergy1)
                ToolTip.SetToolTip(PictureBoxBlueOffensive, My.Resources.ToolTipOffensive1)
                ToolTip.SetToolTip(PictureBoxBlueDefensive, My.Resources.ToolTipDefensive1)
                ToolTip.SetToolTip(PictureBoxBlueMobility, My.Resources.ToolTipMobility1)
                ToolTip.SetToolTip(PictureBoxBlueEnergy, My.Resources.ToolTipEnergy1)
                ToolTip.SetToolTip(PictureBoxBlueBases, My.Resources.ToolTipBase1)
                ToolTip.SetToolTip(LabelBlueResources, My.Resources.ToolTipResources1)
                ToolTip.SetToolTip(LabelBlueResourceIncrease, My.Resources.ToolTipResourceIncrease1)
                ToolTip.SetToolTip(LabelBlueAdvantage, My.Resources.ToolTipAdvantage1)
                ToolTip.SetToolTip(LabelRedDestroyed, My.Resources.ToolTipDestroyed1)
                ToolTip.SetToolTip(LabelRedFields, My.Resources.ToolTipFields1)
                ToolTip.SetToolTip(PictureBoxRedDestroyed, My.Resources.ToolTipDestroyed1)
                ToolTip.SetToolTip(PictureBoxRedField, My.Resources.ToolTipFields1)
                ToolTip.SetToolTip(LabelRedUnits, My.Resources.ToolTipUnits1)
                ToolTip.SetToolTip(LabelRedAttackers, My.Resources.ToolTipAttackers1)
                ToolTip.SetToolTip(LabelRedDefenders, My.Resources.ToolTipDefenders1)
                ToolTip.SetToolTip(PictureBoxRedAttacker, My.Resources.ToolTipAttackers1)
                ToolTip.SetToolTip(PictureBoxRedDefender, My.Resources.ToolTipDefenders1)
                ToolTip.SetToolTip(LabelORed, My.Resources.ToolTipOffensive1)
                ToolTip.SetToolTip(LabelDRed, My.Resources.ToolTipDefensive1)
                ToolTip.SetToolTip(LabelMRed, My.Resources.ToolTipMobility1)
                ToolTip.SetToolTip(LabelERed, My.Resources.ToolTipEnergy1)
                ToolTip.SetToolTip(PictureBoxRedOffensive, My.Resources.ToolTipOffensive1)
                ToolTip.SetToolTip(PictureBoxRedDefensive, My.Resources.ToolTipDefensive1)
                ToolTip.SetToolTip(PictureBoxRedMobility, My.Resources.ToolTipMobility1)
                ToolTip.SetToolTip(PictureBoxRedEnergy, My.Resources.ToolTipEnergy1)
                ToolTip.SetToolTip(PictureBoxRedBases, My.Resources.ToolTipBase1)
                ToolTip.SetToolTip(LabelRedResources, My.Resources.ToolTipResources1)
                ToolTip.SetToolTip(LabelRedResourceIncrease, My.Resources.ToolTipResourceIncrease1)
                ToolTip.SetToolTip(LabelRedAdvantage, My.Resources.ToolTipAdvantage1)
                LabelCapitulate.Text = My.Resources.Capitulate1
                ToolTip.SetToolTip(LabelDifficultyLevel, My.Resources.DifficultyLevel1)
            ' Same assignments with the 2 resources; the turn tooltip is Turn2, the name, and a
            ' closing period added in code.
            Case 2
                ToolTip.SetToolTip(PictureBoxStar, My.Resources.ToolTipMoreDestroyed2)
                ToolTip.SetToolTip(LabelRedPlayerName, My.Resources.ToolTipFinishTurn2)
                ToolTip.SetToolTip(PictureBoxTurn, My.Resources.Turn2 & " " & script.BluePlayerName & ".")
                ToolTip.SetToolTip(LabelHelp, My.Resources.ToolTipHelpWindow2)
                ToolTip.SetToolTip(PictureBoxHelp, My.Resources.ToolTipHelp2 & " (F1)")
                ToolTip.SetToolTip(PictureBoxSound, My.Resources.ToolTipSound2 & " (F2)")
                ToolTip.SetToolTip(PictureBoxStatus, My.Resources.ToolTipStatus2 & " (F4)")
                ToolTip.SetToolTip(PictureBoxMiniUnitInfo, My.Resources.ToolTipMiniUnitInfo2 & " (F3)")
                ToolTip.SetToolTip(PictureBoxExitGame, My.Resources.ToolTipExitGame2 & " (Esc)")
                ToolTip.SetToolTip(LabelBlueDestroyed, My.Resources.ToolTipDestroyed2)
                ToolTip.SetToolTip(LabelBlueFields, My.Resources.ToolTipFields2)
                ToolTip.SetToolTip(PictureBoxBlueDestroyed, My.Resources.ToolTipDestroyed2)
                ToolTip.SetToolTip(PictureBoxBlueField, My.Resources.ToolTipFields2)
                ToolTip.SetToolTip(LabelBlueUnits, My.Resources.ToolTipUnits2)
                ToolTip.SetToolTip(LabelBlueAttackers, My.Resources.ToolTipAttackers2)
                ToolTip.SetToolTip(LabelBlueDefenders, My.Resources.ToolTipDefenders2)
                ToolTip.SetToolTip(PictureBoxBlueAttacker, My.Resources.ToolTipAttackers2)
                ToolTip.SetToolTip(PictureBoxBlueDefender, My.Resources.ToolTipDefenders2)
                ToolTip.SetToolTip(LabelOBlue, My.Resources.ToolTipOffensive2)
                ToolTip.SetToolTip(LabelDBlue, My.Resources.ToolTipDefensive2)
                ToolTip.SetToolTip(LabelMBlue, My.Resources.ToolTipMobility2)
                ToolTip.SetToolTip(LabelEBlue, My.Resources.ToolTipEnergy2)
                ToolTip.SetToolTip(PictureBoxBlueOffensive, My.Resources.ToolTipOffensive2)
                ToolTip.SetToolTip(PictureBoxBlueDefensive, My.Resources.ToolTipDefensive2)
                ToolTip.SetToolTip(PictureBoxBlueMobility, My.Resources.ToolTipMobility2)
                ToolTip.SetToolTip(PictureBoxBlueEnergy, My.Resources.ToolTipEnergy2)
                ToolTip.SetToolTip(PictureBoxBlueBases, My.Resources.ToolTipBase2)
                ToolTip.SetToolTip(LabelBlueResources, My.Resources.ToolTipResources2)
                ToolTip.SetToolTip(LabelBlueResourceIncrease, My.Resources.ToolTipResourceIncrease2)
                ToolTip.SetToolTip(LabelBlueAdvantage, My.Resources.ToolTipAdvantage2)
                ToolTip.SetToolTip(LabelRedDestroyed, My.Resources.ToolTipDestroyed2)
                ToolTip.SetToolTip(LabelRedFields, My.Resources.ToolTipFields2)
                ToolTip.SetToolTip(PictureBoxRedDestroyed, My.Resources.ToolTipDestroyed2)
                ToolTip.SetToolTip(PictureBoxRedField, My.Resources.ToolTipFields2)
                ToolTip.SetToolTip(LabelRedUnits, My.Resources.ToolTipUnits2)
                ToolTip.SetToolTip(LabelRedAttackers, My.Resources.ToolTipAttackers2)
                ToolTip.SetToolTip(LabelRedDefenders, My.Resources.ToolTipDefenders2)
                ToolTip.SetToolTip(PictureBoxRedAttacker, My.Resources.ToolTipAttackers2)
                ToolTip.SetToolTip(PictureBoxRedDefender, My.Resources.ToolTipDefenders2)
                ToolTip.SetToolTip(LabelORed, My.Resources.ToolTipOffensive2)
                ToolTip.SetToolTip(LabelDRed, My.Resources.ToolTipDefensive2)
                ToolTip.SetToolTip(LabelMRed, My.Resources.ToolTipMobility2)
                ToolTip.SetToolTip(LabelERed, My.Resources.ToolTipEnergy2)
                ToolTip.SetToolTip(PictureBoxRedOffensive, My.Resources.ToolTipOffensive2)
                ToolTip.SetToolTip(PictureBoxRedDefensive, My.Resources.ToolTipDefensive2)
                ToolTip.SetToolTip(PictureBoxRedMobility, My.Resources.ToolTipMobility2)
                ToolTip.SetToolTip(PictureBoxRedEnergy, My.Resources.ToolTipEnergy2)
                ToolTip.SetToolTip(PictureBoxRedBases, My.Resources.ToolTipBase2)
                ToolTip.SetToolTip(LabelRedResources, My.Resources.ToolTipResources2)
                ToolTip.SetToolTip(LabelRedResourceIncrease, My.Resources.ToolTipResourceIncrease2)
                ToolTip.SetToolTip(LabelRedAdvantage, My.Resources.ToolTipAdvantage2)
                LabelCapitulate.Text = My.Resources.Capitulate2
                ToolTip.SetToolTip(LabelDifficultyLevel, My.Resources.DifficultyLevel2)
            ' Same assignments with the 3 resources; the turn tooltip follows the case 2 pattern
            ' of text, name, then a period.
            Case 3
                ToolTip.SetToolTip(PictureBoxStar, My.Resources.ToolTipMoreDestroyed3)
                ToolTip.SetToolTip(LabelRedPlayerName, My.Resources.ToolTipFinishTurn3)
                ToolTip.SetToolTip(PictureBoxTurn, My.Resources.Turn3 & " " & script.BluePlayerName & ".")
                ToolTip.SetToolTip(LabelHelp, My.Resources.ToolTipHelpWindow3)
                ToolTip.SetToolTip(PictureBoxHelp, My.Resources.ToolTipHelp3 & " (F1)")
                ToolTip.SetToolTip(PictureBoxSound, My.Resources.ToolTipSound3 & " (F2)")
                ToolTip.SetToolTip(PictureBoxStatus, My.Resources.ToolTipStatus3 & " (F4)")
                ToolTip.SetToolTip(PictureBoxMiniUnitInfo, My.Resources.ToolTipMiniUnitInfo3 & " (F3)")
                ToolTip.SetToolTip(PictureBoxExitGame, My.Resources.ToolTipExitGame3 & " (Esc)")
                ToolTip.SetToolTip(LabelBlueDestroyed, My.Resources.ToolTipDestroyed3)
                ToolTip.SetToolTip(LabelBlueFields, My.Resources.ToolTipFields3)
                ToolTip.SetToolTip(PictureBoxBlueDestroyed, My.Resources.ToolTipDestroyed3)
                ToolTip.SetToolTip(PictureBoxBlueField, My.Resources.ToolTipFields3)
                ToolTip.SetToolTip(LabelBlueUnits, My.Resources.ToolTipUnits3)
                ToolTip.SetToolTip(LabelBlueAttackers, My.Resources.ToolTipAttackers3)
                ToolTip.SetToolTip(LabelBlueDefenders, My.Resources.ToolTipDefenders3)
                ToolTip.SetToolTip(PictureBoxBlueAttacker, My.Resources.ToolTipAttackers3)
                ToolTip.SetToolTip(PictureBoxBlueDefender, My.Resources.ToolTipDefenders3)
                ToolTip.SetToolTip(LabelOBlue, My.Resources.ToolTipOffensive3)
                ToolTip.SetToolTip(LabelDBlue, My.Resources.ToolTipDefensive3)
                ToolTip.SetToolTip(LabelMBlue, My.Resources.ToolTipMobility3)
                ToolTip.SetToolTip(LabelEBlue, My.Resources.ToolTipEnergy3)
                ToolTip.SetToolTip(PictureBoxBlueOffensive, My.Resources.ToolTipOffensive3)
                ToolTip.SetToolTip(PictureBoxBlueDefensive, My.Resources.ToolTipDefensive3)
                ToolTip.SetToolTip(PictureBoxBlueMobility, My.Resources.ToolTipMobility3)
                ToolTip.SetToolTip(PictureBoxBlueEnergy, My.Resources.ToolTipEnergy3)
                ToolTip.SetToolTip(PictureBoxBlueBases, My.Resources.ToolTipBase3)
                ToolTip.SetToolTip(LabelBlueResources, My.Resources.ToolTipResources3)
                ToolTip.SetToolTip(LabelBlueResourceIncrease, My.Resources.ToolTipResourceIncrease3)
                ToolTip.SetToolTip(LabelBlueAdvantage, My.Resources.ToolTipAdvantage3)
                ToolTip.SetToolTip(LabelRedDestroyed, My.Resources.ToolTipDestroyed3)
                ToolTip.SetToolTip(LabelRedFields, My.Resources.ToolTipFields3)
                ToolTip.SetToolTip(PictureBoxRedDestroyed, My.Resources.ToolTipDestroyed3)
                ToolTip.SetToolTip(PictureBoxRedField, My.Resources.ToolTipFields3)
                ToolTip.SetToolTip(LabelRedUnits, My.Resources.ToolTipUnits3)
                ToolTip.SetToolTip(LabelRedAttackers, My.Resources.ToolTipAttackers3)
                ToolTip.SetToolTip(LabelRedDefenders, My.Resources.ToolTipDefenders3)
                ToolTip.SetToolTip(PictureBoxRedAttacker, My.Resources.ToolTipAttackers3)
                ToolTip.SetToolTip(PictureBoxRedDefender, My.Resources.ToolTipDefenders3)
                ToolTip.SetToolTip(LabelORed, My.Resources.ToolTipOffensive3)
                ToolTip.SetToolTip(LabelDRed, My.Resources.ToolTipDefensive3)
                ToolTip.SetToolTip(LabelMRed, My.Resources.ToolTipMobility3)
                ToolTip.SetToolTip(LabelERed, My.Resources.ToolTipEnergy3)
                ToolTip.SetToolTip(PictureBoxRedOffensive, My.Resources.ToolTipOffensive3)
                ToolTip.SetToolTip(PictureBoxRedDefensive, My.Resources.ToolTipDefensive3)
                ToolTip.SetToolTip(PictureBoxRedMobility, My.Resources.ToolTipMobility3)
                ToolTip.SetToolTip(PictureBoxRedEnergy, My.Resources.ToolTipEnergy3)
                ToolTip.SetToolTip(PictureBoxRedBases, My.Resources.ToolTipBase3)
                ToolTip.SetToolTip(LabelRedResources, My.Resources.ToolTipResources3)
                ToolTip.SetToolTip(LabelRedResourceIncrease, My.Resources.ToolTipResourceIncrease3)
                ToolTip.SetToolTip(LabelRedAdvantage, My.Resources.ToolTipAdvantage3)
                LabelCapitulate.Text = My.Resources.Capitulate3
                ToolTip.SetToolTip(LabelDifficultyLevel, My.Resources.DifficultyLevel3)
        End Select

        ' GameNumber 1 to 4 selects a save slot. Only the existence of "RenmelixGame<n>" is
        ' checked, using a relative path resolved against the current working directory. The file
        ' name itself is not passed to LoadAndSetValues. Any other number runs neither branch, so
        ' no game values are loaded or set. Layout and tooltips are already complete by this
        ' point.
        Select Case script.GameNumber
            Case 1
                If My.Computer.FileSystem.FileExists("RenmelixGame1") Then
                    ' Exactly one of LoadAndSetValues or SetValues runs for slots 1 to 4; the four
                    ' cases differ only in the file name tested.
                    script.LoadAndSetValues()
                Else
                    ' With no save file present, the slot starts from SetValues instead of
                    ' failing.
                    script.SetValues()
                End If
            Case 2
                If My.Computer.FileSystem.FileExists("RenmelixGame2") Then
                    script.LoadAndSetValues()
                Else
                    script.SetValues()
                End If
            Case 3
                If My.Computer.FileSystem.FileExists("RenmelixGame3") Then
                    script.LoadAndSetValues()
                Else
                    script.SetValues()
                End If
            Case 4
                If My.Computer.FileSystem.FileExists("RenmelixGame4") Then
                    script.LoadAndSetValues()
                Else
                    script.SetValues()
                End If
        End Select

        ' The menu is hidden only after all layout and value setup has finished, so it stays on
        ' screen for the whole load. Resetting its cursor here returns it to the default arrow
        ' before the menu is shown again.
        FormMenu.Hide()
        FormMenu.Cursor = Cursors.Default

        ' Background mode returns at once and plays asynchronously, so the sound starts as the
        ' form appears without delaying the rest of the load. It plays only when sound is enabled.
        If script.SoundOn = True Then My.Computer.Audio.Play(My.Resources.EnergyTransfer, AudioPlayMode.Background)

    End Sub

End Class
