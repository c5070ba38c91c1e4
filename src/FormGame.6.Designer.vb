Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormGame))
        '
        'LabelBlueAttackers
        '
        Me.LabelBlueAttackers.Size = New System.Drawing.Size(23, 10)
        Me.LabelBlueAttackers.TabIndex = 3665
        Me.LabelBlueAttackers.Text = "999"
        Me.LabelBlueAttackers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBlueDefenders
        '
        Me.LabelBlueDefenders.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueDefenders.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueDefenders.Location = New System.Drawing.Point(208, 80)
        Me.LabelBlueDefenders.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueDefenders.Name = "LabelBlueDefenders"
        Me.LabelBlueDefenders.Size = New System.Drawing.Size(23, 10)
        Me.LabelBlueDefenders.TabIndex = 3664
        Me.LabelBlueDefenders.Text = "999"
        Me.LabelBlueDefenders.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBlueUnits
        '
        Me.LabelBlueUnits.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueUnits.Location = New System.Drawing.Point(172, 72)
        Me.LabelBlueUnits.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueUnits.Name = "LabelBlueUnits"
        Me.LabelBlueUnits.Size = New System.Drawing.Size(23, 10)
        Me.LabelBlueUnits.TabIndex = 3663
        Me.LabelBlueUnits.Text = "999"
        Me.LabelBlueUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBlueFields
        '
        Me.LabelBlueFields.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueFields.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueFields.Location = New System.Drawing.Point(142, 80)
        Me.LabelBlueFields.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueFields.Name = "LabelBlueFields"
        Me.LabelBlueFields.Size = New System.Drawing.Size(26, 10)
        Me.LabelBlueFields.TabIndex = 3662
        Me.LabelBlueFields.Text = "50%"
        Me.LabelBlueFields.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBlueDestroyed
        '
        Me.LabelBlueDestroyed.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueDestroyed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueDestroyed.Location = New System.Drawing.Point(115, 80)
        Me.LabelBlueDestroyed.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueDestroyed.Name = "LabelBlueDestroyed"
        Me.LabelBlueDestroyed.Size = New System.Drawing.Size(23, 10)
        Me.LabelBlueDestroyed.TabIndex = 3661
        Me.LabelBlueDestroyed.Text = "999"
        Me.LabelBlueDestroyed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxBlueOffensive
        '
        Me.PictureBoxBlueOffensive.BackColor = System.Drawing.Color.Red
        Me.PictureBoxBlueOffensive.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxBlueOffensive.Location = New System.Drawing.Point(241, 60)
        Me.PictureBoxBlueOffensive.Name = "PictureBoxBlueOffensive"
        Me.PictureBoxBlueOffensive.Size = New System.Drawing.Size(50, 4)
        Me.PictureBoxBlueOffensive.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBlueOffensive.TabIndex = 3659
        Me.PictureBoxBlueOffensive.TabStop = False
        '
        'PictureBoxBlueEnergy
        '
        Me.PictureBoxBlueEnergy.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxBlueEnergy.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxBlueEnergy.Location = New System.Drawing.Point(241, 90)
        Me.PictureBoxBlueEnergy.Name = "PictureBoxBlueEnergy"
        Me.PictureBoxBlueEnergy.Size = New System.Drawing.Size(50, 4)
        Me.PictureBoxBlueEnergy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBlueEnergy.TabIndex = 3658
        Me.PictureBoxBlueEnergy.TabStop = False
        '
        'PictureBoxBlueMobility
        '
        Me.PictureBoxBlueMobility.BackColor = System.Drawing.Color.Blue
        Me.PictureBoxBlueMobility.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxBlueMobility.Location = New System.Drawing.Point(241, 80)
        Me.PictureBoxBlueMobility.Name = "PictureBoxBlueMobility"
        Me.PictureBoxBlueMobility.Size = New System.Drawing.Size(50, 4)
        Me.PictureBoxBlueMobility.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBlueMobility.TabIndex = 3657
        Me.PictureBoxBlueMobility.TabStop = False
        '
        'PictureBoxBlueDefensive
        '
        Me.PictureBoxBlueDefensive.BackColor = System.Drawing.Color.Green
        Me.PictureBoxBlueDefensive.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxBlueDefensive.Location = New System.Drawing.Point(241, 70)
        Me.PictureBoxBlueDefensive.Name = "PictureBoxBlueDefensive"
        Me.PictureBoxBlueDefensive.Size = New System.Drawing.Size(50, 4)
        Me.PictureBoxBlueDefensive.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBlueDefensive.TabIndex = 3656
        Me.PictureBoxBlueDefensive.TabStop = False
        '
        'PictureBoxBlueField
        '
        Me.PictureBoxBlueField.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxBlueField.Image = My.Resources.Resources.State0
        Me.PictureBoxBlueField.Location = New System.Drawing.Point(148, 64)
        Me.PictureBoxBlueField.Name = "PictureBoxBlueField"
        Me.PictureBoxBlueField.Size = New System.Drawing.Size(13, 13)
        Me.PictureBoxBlueField.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBlueField.TabIndex = 3641
        Me.PictureBoxBlueField.TabStop = False
        '
        'PictureBoxClock
        '
        Me.PictureBoxClock.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxClock.Location = New System.Drawing.Point(407, 82)
        Me.PictureBoxClock.Name = "PictureBoxClock"
        Me.PictureBoxClock.Size = New System.Drawing.Size(15, 15)
        Me.PictureBoxClock.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxClock.TabIndex = 3648
        Me.PictureBoxClock.TabStop = False
        '
        'PictureBoxBlueDestroyed
        '
        Me.PictureBoxBlueDestroyed.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxBlueDestroyed.Image = My.Resources.Resources.BlueDestroyed
        Me.PictureBoxBlueDestroyed.Location = New System.Drawing.Point(120, 64)
        Me.PictureBoxBlueDestroyed.Name = "PictureBoxBlueDestroyed"
        Me.PictureBoxBlueDestroyed.Size = New System.Drawing.Size(13, 13)
        Me.PictureBoxBlueDestroyed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBlueDestroyed.TabIndex = 3642
        Me.PictureBoxBlueDestroyed.TabStop = False
        '
        'PictureBoxBlueAttacker
        '
        Me.PictureBoxBlueAttacker.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxBlueAttacker.Image = My.Resources.Resources.BlueAttacker
        Me.PictureBoxBlueAttacker.Location = New System.Drawing.Point(195, 63)
        Me.PictureBoxBlueAttacker.Name = "PictureBoxBlueAttacker"
        Me.PictureBoxBlueAttacker.Size = New System.Drawing.Size(13, 13)
        Me.PictureBoxBlueAttacker.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBlueAttacker.TabIndex = 3643
        Me.PictureBoxBlueAttacker.TabStop = False
        '
        'PictureBoxStatus
        '
        Me.PictureBoxStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxStatus.Image = My.Resources.Resources.Status
        Me.PictureBoxStatus.Location = New System.Drawing.Point(392, 82)
        Me.PictureBoxStatus.Name = "PictureBoxStatus"
        Me.PictureBoxStatus.Size = New System.Drawing.Size(15, 15)
        Me.PictureBoxStatus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxStatus.TabIndex = 3647
        Me.PictureBoxStatus.TabStop = False
        '
        'PictureBoxBlueDefender
        '
        Me.PictureBoxBlueDefender.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxBlueDefender.Image = My.Resources.Resources.BlueDefender
        Me.PictureBoxBlueDefender.Location = New System.Drawing.Point(195, 78)
        Me.PictureBoxBlueDefender.Name = "PictureBoxBlueDefender"
        Me.PictureBoxBlueDefender.Size = New System.Drawing.Size(13, 13)
        Me.PictureBoxBlueDefender.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBlueDefender.TabIndex = 3644
        Me.PictureBoxBlueDefender.TabStop = False
        '
        'PictureBoxSound
        '
        Me.PictureBoxSound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxSound.Image = My.Resources.Resources.SoundOn
        Me.PictureBoxSound.Location = New System.Drawing.Point(377, 82)
        Me.PictureBoxSound.Name = "PictureBoxSound"
        Me.PictureBoxSound.Size = New System.Drawing.Size(15, 15)
        Me.PictureBoxSound.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxSound.TabIndex = 3646
        Me.PictureBoxSound.TabStop = False
        '
        'PictureBoxBlueBases
        '
        Me.PictureBoxBlueBases.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxBlueBases.Location = New System.Drawing.Point(295, 57)
        Me.PictureBoxBlueBases.Name = "PictureBoxBlueBases"
        Me.PictureBoxBlueBases.Size = New System.Drawing.Size(55, 21)
        Me.PictureBoxBlueBases.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBlueBases.TabIndex = 3645
        Me.PictureBoxBlueBases.TabStop = False
        '
        'PictureBoxHelp
        '
        Me.PictureBoxHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxHelp.Image = CType(resources.GetObject("PictureBoxHelp.Image"), System.Drawing.Image)
        Me.PictureBoxHelp.Location = New System.Drawing.Point(362, 82)
        Me.PictureBoxHelp.Name = "PictureBoxHelp"
        Me.PictureBoxHelp.Size = New System.Drawing.Size(15, 15)
        Me.PictureBoxHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHelp.TabIndex = 3645
        Me.PictureBoxHelp.TabStop = False
        '
        'PictureBoxExitGame
        '
        Me.PictureBoxExitGame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxExitGame.Image = My.Resources.Resources.ExitGame
        Me.PictureBoxExitGame.Location = New System.Drawing.Point(422, 82)
        Me.PictureBoxExitGame.Name = "PictureBoxExitGame"
        Me.PictureBoxExitGame.Size = New System.Drawing.Size(15, 15)
        Me.PictureBoxExitGame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxExitGame.TabIndex = 3644
        Me.PictureBoxExitGame.TabStop = False
        '
        'LabelAdvantage
        '
        Me.LabelAdvantage.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelAdvantage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelAdvantage.Location = New System.Drawing.Point(394, 60)
        Me.LabelAdvantage.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAdvantage.Name = "LabelAdvantage"
        Me.LabelAdvantage.Size = New System.Drawing.Size(12, 20)
        Me.LabelAdvantage.TabIndex = 3643
        Me.LabelAdvantage.Text = ":"
        Me.LabelAdvantage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRedAdvantage
        '
        Me.LabelRedAdvantage.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRedAdvantage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRedAdvantage.Location = New System.Drawing.Point(400, 60)
        Me.LabelRedAdvantage.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRedAdvantage.Name = "LabelRedAdvantage"
        Me.LabelRedAdvantage.Size = New System.Drawing.Size(50, 20)
        Me.LabelRedAdvantage.TabIndex = 3643
        Me.LabelRedAdvantage.Text = "00"
        Me.LabelRedAdvantage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBlueAdvantage
        '
        Me.LabelBlueAdvantage.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelBlueAdvantage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBlueAdvantage.Location = New System.Drawing.Point(350, 60)
        Me.LabelBlueAdvantage.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBlueAdvantage.Name = "LabelBlueAdvantage"
        Me.LabelBlueAdvantage.Size = New System.Drawing.Size(50, 20)
        Me.LabelBlueAdvantage.TabIndex = 3642
        Me.LabelBlueAdvantage.Text = "00"
        Me.LabelBlueAdvantage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxTurn
        '
        Me.PictureBoxTurn.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxTurn.BackgroundImage = CType(resources.GetObject("PictureBoxTurn.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTurn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxTurn.InitialImage = Nothing
        Me.PictureBoxTurn.Location = New System.Drawing.Point(10, 39)
        Me.PictureBoxTurn.Name = "PictureBoxTurn"
        Me.PictureBoxTurn.Size = New System.Drawing.Size(340, 10)
        Me.PictureBoxTurn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTurn.TabIndex = 10
        Me.PictureBoxTurn.TabStop = False
        '
        'PictureBoxLogoRight
        '
        Me.PictureBoxLogoRight.Image = CType(resources.GetObject("PictureBoxLogoRight.Image"), System.Drawing.Image)
        Me.PictureBoxLogoRight.InitialImage = Nothing
        Me.PictureBoxLogoRight.Location = New System.Drawing.Point(690, 65)
        Me.PictureBoxLogoRight.Name = "PictureBoxLogoRight"
        Me.PictureBoxLogoRight.Size = New System.Drawing.Size(100, 25)
        Me.PictureBoxLogoRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxLogoRight.TabIndex = 9
        Me.PictureBoxLogoRight.TabStop = False
        '
        'LabelRound
        '
        Me.LabelRound.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRound.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.LabelRound.Location = New System.Drawing.Point(350, 35)
        Me.LabelRound.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRound.Name = "LabelRound"
        Me.LabelRound.Size = New System.Drawing.Size(100, 20)
        Me.LabelRound.TabIndex = 8
        Me.LabelRound.Text = "[Round 0]"
        Me.LabelRound.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxLogoLeft
        '
        Me.PictureBoxLogoLeft.Image = CType(resources.GetObject("PictureBoxLogoLeft.Image"), System.Drawing.Image)
        Me.PictureBoxLogoLeft.InitialImage = Nothing
        Me.PictureBoxLogoLeft.Location = New System.Drawing.Point(10, 65)
        Me.PictureBoxLogoLeft.Name = "PictureBoxLogoLeft"
        Me.PictureBoxLogoLeft.Size = New System.Drawing.Size(100, 25)
        Me.PictureBoxLogoLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxLogoLeft.TabIndex = 7
        Me.PictureBoxLogoLeft.TabStop = False
        '
        'LabelAttribute1
        '
        Me.LabelAttribute1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAttribute1.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelAttribute1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelAttribute1.Location = New System.Drawing.Point(560, 0)
        Me.LabelAttribute1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAttribute1.Name = "LabelAttribute1"
        Me.LabelAttribute1.Size = New System.Drawing.Size(100, 16)
        Me.LabelAttribute1.TabIndex = 3703
        Me.LabelAttribute1.Text = "[defensive]"
        Me.LabelAttribute1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LabelAttribute2
        '
        Me.LabelAttribute2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAttribute2.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LabelAttribute2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelAttribute2.Location = New System.Drawing.Point(560, 16)
        Me.LabelAttribute2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAttribute2.Name = "LabelAttribute2"
        Me.LabelAttribute2.Size = New System.Drawing.Size(100, 16)
        Me.LabelAttribute2.TabIndex = 3704
        Me.LabelAttribute2.Text = "[cautious]"
        Me.LabelAttribute2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TimerClock
        '
        Me.TimerClock.Enabled = True
        Me.TimerClock.Interval = 1000
        '
        'PictureBoxField1
        '
        Me.PictureBoxField1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxField1.Name = "PictureBoxField1"
        Me.PictureBoxField1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1.TabIndex = 1841
        Me.PictureBoxField1.TabStop = False
        '
        'PictureBoxField2
        '
        Me.PictureBoxField2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField2.Location = New System.Drawing.Point(0, 10)
        Me.PictureBoxField2.Name = "PictureBoxField2"
        Me.PictureBoxField2.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField2.TabIndex = 1842
        Me.PictureBoxField2.TabStop = False
        '
        'PictureBoxField3
        '
        Me.PictureBoxField3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField3.Location = New System.Drawing.Point(0, 20)
        Me.PictureBoxField3.Name = "PictureBoxField3"
        Me.PictureBoxField3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField3.TabIndex = 1843
        Me.PictureBoxField3.TabStop = False
        '
        'PictureBoxField4
        '
        Me.PictureBoxField4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField4.Location = New System.Drawing.Point(0, 30)
        Me.PictureBoxField4.Name = "PictureBoxField4"
        Me.PictureBoxField4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField4.TabIndex = 1844
        Me.PictureBoxField4.TabStop = False
        '
        'PictureBoxField5
        '
        Me.PictureBoxField5.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField5.Location = New System.Drawing.Point(0, 40)
        Me.PictureBoxField5.Name = "PictureBoxField5"
        Me.PictureBoxField5.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField5.TabIndex = 1845
        Me.PictureBoxField5.TabStop = False
        '
        'PictureBoxField6
        '
        Me.PictureBoxField6.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField6.Location = New System.Drawing.Point(0, 50)
        Me.PictureBoxField6.Name = "PictureBoxField6"
        Me.PictureBoxField6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField6.TabIndex = 1846
        Me.PictureBoxField6.TabStop = False
        '
        'PictureBoxField7
        '
        Me.PictureBoxField7.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField7.Location = New System.Drawing.Point(0, 60)
        Me.PictureBoxField7.Name = "PictureBoxField7"
        Me.PictureBoxField7.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField7.TabIndex = 1847
        Me.PictureBoxField7.TabStop = False
        '
        'PictureBoxField8
        '
        Me.PictureBoxField8.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField8.Location = New System.Drawing.Point(0, 70)
        Me.PictureBoxField8.Name = "PictureBoxField8"
        Me.PictureBoxField8.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField8.TabIndex = 1848
        Me.PictureBoxField8.TabStop = False
        '
        'PictureBoxField9
        '
        Me.PictureBoxField9.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField9.Location = New System.Drawing.Point(0, 80)
        Me.PictureBoxField9.Name = "PictureBoxField9"
        Me.PictureBoxField9.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField9.TabIndex = 1849
        Me.PictureBoxField9.TabStop = False
        '
        'PictureBoxField10
        '
        Me.PictureBoxField10.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField10.Location = New System.Drawing.Point(0, 90)
        Me.PictureBoxField10.Name = "PictureBoxField10"
        Me.PictureBoxField10.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField10.TabIndex = 1850
        Me.PictureBoxField10.TabStop = False
        '
        'PictureBoxField11
        '
        Me.PictureBoxField11.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField11.Location = New System.Drawing.Point(0, 100)
        Me.PictureBoxField11.Name = "PictureBoxField11"
        Me.PictureBoxField11.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField11.TabIndex = 1851
        Me.PictureBoxField11.TabStop = False
        '
        'PictureBoxField12
        '
        Me.PictureBoxField12.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField12.Location = New System.Drawing.Point(0, 110)
        Me.PictureBoxField12.Name = "PictureBoxField12"
        Me.PictureBoxField12.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField12.TabIndex = 1852
        Me.PictureBoxField12.TabStop = False
        '
        'PictureBoxField13
        '
        Me.PictureBoxField13.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField13.Location = New System.Drawing.Point(0, 120)
        Me.PictureBoxField13.Name = "PictureBoxField13"
        Me.PictureBoxField13.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField13.TabIndex = 1853
        Me.PictureBoxField13.TabStop = False
        '
        'PictureBoxField14
        '
        Me.PictureBoxField14.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField14.Location = New System.Drawing.Point(0, 130)
        Me.PictureBoxField14.Name = "PictureBoxField14"
        Me.PictureBoxField14.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField14.TabIndex = 1854
        Me.PictureBoxField14.TabStop = False
        '
        'PictureBoxField15
        '
        Me.PictureBoxField15.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField15.Location = New System.Drawing.Point(0, 140)
        Me.PictureBoxField15.Name = "PictureBoxField15"
        Me.PictureBoxField15.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField15.TabIndex = 1855
        Me.PictureBoxField15.TabStop = False
        '
        'PictureBoxField16
        '
        Me.PictureBoxField16.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField16.Location = New System.Drawing.Point(0, 150)
        Me.PictureBoxField16.Name = "PictureBoxField16"
        Me.PictureBoxField16.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField16.TabIndex = 1856
        Me.PictureBoxField16.TabStop = False
        '
        'PictureBoxField17
        '
        Me.PictureBoxField17.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField17.Location = New System.Drawing.Point(0, 160)
        Me.PictureBoxField17.Name = "PictureBoxField17"
        Me.PictureBoxField17.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField17.TabIndex = 1857
        Me.PictureBoxField17.TabStop = False
        '
        'PictureBoxField18
        '
        Me.PictureBoxField18.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField18.Location = New System.Drawing.Point(0, 170)
        Me.PictureBoxField18.Name = "PictureBoxField18"
        Me.PictureBoxField18.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField18.TabIndex = 1858
        Me.PictureBoxField18.TabStop = False
        '
        'PictureBoxField19
        '
        Me.PictureBoxField19.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField19.Location = New System.Drawing.Point(0, 180)
        Me.PictureBoxField19.Name = "PictureBoxField19"
        Me.PictureBoxField19.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField19.TabIndex = 1859
        Me.PictureBoxField19.TabStop = False
        '
        'PictureBoxField20
        '
        Me.PictureBoxField20.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField20.Location = New System.Drawing.Point(0, 190)
        Me.PictureBoxField20.Name = "PictureBoxField20"
        Me.PictureBoxField20.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField20.TabIndex = 1860
        Me.PictureBoxField20.TabStop = False
        '
        'PictureBoxField21
        '
        Me.PictureBoxField21.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField21.Location = New System.Drawing.Point(0, 200)
        Me.PictureBoxField21.Name = "PictureBoxField21"
        Me.PictureBoxField21.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField21.TabIndex = 1861
        Me.PictureBoxField21.TabStop = False
        '
        'PictureBoxField22
        '
        Me.PictureBoxField22.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField22.Location = New System.Drawing.Point(0, 210)
        Me.PictureBoxField22.Name = "PictureBoxField22"
        Me.PictureBoxField22.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField22.TabIndex = 1862
        Me.PictureBoxField22.TabStop = False
        '
        'PictureBoxField23
        '
        Me.PictureBoxField23.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField23.Location = New System.Drawing.Point(0, 220)
        Me.PictureBoxField23.Name = "PictureBoxField23"
        Me.PictureBoxField23.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField23.TabIndex = 1863
        Me.PictureBoxField23.TabStop = False
        '
        'PictureBoxField24
        '
        Me.PictureBoxField24.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField24.Location = New System.Drawing.Point(0, 230)
        Me.PictureBoxField24.Name = "PictureBoxField24"
        Me.PictureBoxField24.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField24.TabIndex = 1864
        Me.PictureBoxField24.TabStop = False
        '
        'PictureBoxField25
        '
        Me.PictureBoxField25.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField25.Location = New System.Drawing.Point(0, 240)
        Me.PictureBoxField25.Name = "PictureBoxField25"
        Me.PictureBoxField25.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField25.TabIndex = 1865
        Me.PictureBoxField25.TabStop = False
        '
        'PictureBoxField26
        '
        Me.PictureBoxField26.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField26.Location = New System.Drawing.Point(0, 250)
        Me.PictureBoxField26.Name = "PictureBoxField26"
        Me.PictureBoxField26.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField26.TabIndex = 1866
        Me.PictureBoxField26.TabStop = False
        '
        'PictureBoxField27
        '
        Me.PictureBoxField27.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField27.Location = New System.Drawing.Point(0, 260)
        Me.PictureBoxField27.Name = "PictureBoxField27"
        Me.PictureBoxField27.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField27.TabIndex = 1867
        Me.PictureBoxField27.TabStop = False
        '
        'PictureBoxField28
        '
        Me.PictureBoxField28.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField28.Location = New System.Drawing.Point(0, 270)
        Me.PictureBoxField28.Name = "PictureBoxField28"
        Me.PictureBoxField28.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField28.TabIndex = 1868
        Me.PictureBoxField28.TabStop = False
        '
        'PictureBoxField29
        '
        Me.PictureBoxField29.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField29.Location = New System.Drawing.Point(0, 280)
        Me.PictureBoxField29.Name = "PictureBoxField29"
        Me.PictureBoxField29.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField29.TabIndex = 1869
        Me.PictureBoxField29.TabStop = False
        '
        'PictureBoxField30
        '
        Me.PictureBoxField30.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField30.Location = New System.Drawing.Point(0, 290)
        Me.PictureBoxField30.Name = "PictureBoxField30"
        Me.PictureBoxField30.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField30.TabIndex = 1870
        Me.PictureBoxField30.TabStop = False
        '
        'PictureBoxField31
        '
        Me.PictureBoxField31.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField31.Location = New System.Drawing.Point(10, 0)
        Me.PictureBoxField31.Name = "PictureBoxField31"
        Me.PictureBoxField31.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField31.TabIndex = 1871
        Me.PictureBoxField31.TabStop = False
        '
        'PictureBoxField32
        '
        Me.PictureBoxField32.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField32.Location = New System.Drawing.Point(10, 10)
        Me.PictureBoxField32.Name = "PictureBoxField32"
        Me.PictureBoxField32.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField32.TabIndex = 1872
        Me.PictureBoxField32.TabStop = False
        '
        'PictureBoxField33
        '
        Me.PictureBoxField33.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField33.Location = New System.Drawing.Point(10, 20)
        Me.PictureBoxField33.Name = "PictureBoxField33"
        Me.PictureBoxField33.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField33.TabIndex = 1873
        Me.PictureBoxField33.TabStop = False
        '
        'PictureBoxField34
        '
        Me.PictureBoxField34.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField34.Location = New System.Drawing.Point(10, 30)
        Me.PictureBoxField34.Name = "PictureBoxField34"
        Me.PictureBoxField34.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField34.TabIndex = 1874
        Me.PictureBoxField34.TabStop = False
        '
        'PictureBoxField35
        '
        Me.PictureBoxField35.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField35.Location = New System.Drawing.Point(10, 40)
        Me.PictureBoxField35.Name = "PictureBoxField35"
        Me.PictureBoxField35.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField35.TabIndex = 1875
        Me.PictureBoxField35.TabStop = False
        '
        'PictureBoxField36
        '
        Me.PictureBoxField36.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField36.Location = New System.Drawing.Point(10, 50)
        Me.PictureBoxField36.Name = "PictureBoxField36"
        Me.PictureBoxField36.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField36.TabIndex = 1876
        Me.PictureBoxField36.TabStop = False
        '
        'PictureBoxField37
        '
        Me.PictureBoxField37.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField37.Location = New System.Drawing.Point(10, 60)
        Me.PictureBoxField37.Name = "PictureBoxField37"
        Me.PictureBoxField37.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField37.TabIndex = 1877
        Me.PictureBoxField37.TabStop = False
        '
        'PictureBoxField38
        '
        Me.PictureBoxField38.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField38.Location = New System.Drawing.Point(10, 70)
        Me.PictureBoxField38.Name = "PictureBoxField38"
        Me.PictureBoxField38.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField38.TabIndex = 1878
        Me.PictureBoxField38.TabStop = False
        '
        'PictureBoxField39
        '
        Me.PictureBoxField39.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField39.Location = New System.Drawing.Point(10, 80)
        Me.PictureBoxField39.Name = "PictureBoxField39"
        Me.PictureBoxField39.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField39.TabIndex = 1879
        Me.PictureBoxField39.TabStop = False
        '
        'PictureBoxField40
        '
        Me.PictureBoxField40.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField40.Location = New System.Drawing.Point(10, 90)
        Me.PictureBoxField40.Name = "PictureBoxField40"
        Me.PictureBoxField40.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField40.TabIndex = 1880
        Me.PictureBoxField40.TabStop = False
        '
        'PictureBoxField41
        '
        Me.PictureBoxField41.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField41.Location = New System.Drawing.Point(10, 100)
        Me.PictureBoxField41.Name = "PictureBoxField41"
        Me.PictureBoxField41.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField41.TabIndex = 1881
        Me.PictureBoxField41.TabStop = False
        '
        'PictureBoxField42
        '
        Me.PictureBoxField42.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField42.Location = New System.Drawing.Point(10, 110)
        Me.PictureBoxField42.Name = "PictureBoxField42"
        Me.PictureBoxField42.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField42.TabIndex = 1882
        Me.PictureBoxField42.TabStop = False
        '
        'PictureBoxField43
        '
        Me.PictureBoxField43.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField43.Location = New System.Drawing.Point(10, 120)
        Me.PictureBoxField43.Name = "PictureBoxField43"
        Me.PictureBoxField43.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField43.TabIndex = 1883
        Me.PictureBoxField43.TabStop = False
        '
        'PictureBoxField44
        '
        Me.PictureBoxField44.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField44.Location = New System.Drawing.Point(10, 130)
        Me.PictureBoxField44.Name = "PictureBoxField44"
        Me.PictureBoxField44.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField44.TabIndex = 1884
        Me.PictureBoxField44.TabStop = False
        '
        'PictureBoxField45
        '
        Me.PictureBoxField45.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField45.Location = New System.Drawing.Point(10, 140)
        Me.PictureBoxField45.Name = "PictureBoxField45"
        Me.PictureBoxField45.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField45.TabIndex = 1885
        Me.PictureBoxField45.TabStop = False
        '
        'PictureBoxField46
        '
        Me.PictureBoxField46.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField46.Location = New System.Drawing.Point(10, 150)
        Me.PictureBoxField46.Name = "PictureBoxField46"
        Me.PictureBoxField46.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField46.TabIndex = 1886
        Me.PictureBoxField46.TabStop = False
        '
        'PictureBoxField47
        '
        Me.PictureBoxField47.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField47.Location = New System.Drawing.Point(10, 160)
        Me.PictureBoxField47.Name = "PictureBoxField47"
        Me.PictureBoxField47.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField47.TabIndex = 1887
        Me.PictureBoxField47.TabStop = False
        '
        'PictureBoxField48
        '
        Me.PictureBoxField48.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField48.Location = New System.Drawing.Point(10, 170)
        Me.PictureBoxField48.Name = "PictureBoxField48"
        Me.PictureBoxField48.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField48.TabIndex = 1888
        Me.PictureBoxField48.TabStop = False
        '
        'PictureBoxField49
        '
        Me.PictureBoxField49.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField49.Location = New System.Drawing.Point(10, 180)
        Me.PictureBoxField49.Name = "PictureBoxField49"
        Me.PictureBoxField49.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField49.TabIndex = 1889
        Me.PictureBoxField49.TabStop = False
        '
        'PictureBoxField50
        '
        Me.PictureBoxField50.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField50.Location = New System.Drawing.Point(10, 190)
        Me.PictureBoxField50.Name = "PictureBoxField50"
        Me.PictureBoxField50.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField50.TabIndex = 1890
        Me.PictureBoxField50.TabStop = False
        '
        'PictureBoxField51
        '
        Me.PictureBoxField51.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField51.Location = New System.Drawing.Point(10, 200)
        Me.PictureBoxField51.Name = "PictureBoxField51"
        Me.PictureBoxField51.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField51.TabIndex = 1891
        Me.PictureBoxField51.TabStop = False
        '
        'PictureBoxField52
        '
        Me.PictureBoxField52.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField52.Location = New System.Drawing.Point(10, 210)
        Me.PictureBoxField52.Name = "PictureBoxField52"
        Me.PictureBoxField52.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField52.TabIndex = 1892
        Me.PictureBoxField52.TabStop = False
        '
        'PictureBoxField53
        '
        Me.PictureBoxField53.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField53.Location = New System.Drawing.Point(10, 220)
        Me.PictureBoxField53.Name = "PictureBoxField53"
        Me.PictureBoxField53.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField53.TabIndex = 1893
        Me.PictureBoxField53.TabStop = False
        '
        'PictureBoxField54
        '
        Me.PictureBoxField54.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField54.Location = New System.Drawing.Point(10, 230)
        Me.PictureBoxField54.Name = "PictureBoxField54"
        Me.PictureBoxField54.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField54.TabIndex = 1894
        Me.PictureBoxField54.TabStop = False
        '
        'PictureBoxField55
        '
        Me.PictureBoxField55.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField55.Location = New System.Drawing.Point(10, 240)
        Me.PictureBoxField55.Name = "PictureBoxField55"
        Me.PictureBoxField55.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField55.TabIndex = 1895
        Me.PictureBoxField55.TabStop = False
        '
        'PictureBoxField56
        '
        Me.PictureBoxField56.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField56.Location = New System.Drawing.Point(10, 250)
        Me.PictureBoxField56.Name = "PictureBoxField56"
        Me.PictureBoxField56.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField56.TabIndex = 1896
        Me.PictureBoxField56.TabStop = False
        '
        'PictureBoxField57
        '
        Me.PictureBoxField57.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField57.Location = New System.Drawing.Point(10, 260)
        Me.PictureBoxField57.Name = "PictureBoxField57"
        Me.PictureBoxField57.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField57.TabIndex = 1897
        Me.PictureBoxField57.TabStop = False
        '
        'PictureBoxField58
        '
        Me.PictureBoxField58.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField58.Location = New System.Drawing.Point(10, 270)
        Me.PictureBoxField58.Name = "PictureBoxField58"
        Me.PictureBoxField58.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField58.TabIndex = 1898
        Me.PictureBoxField58.TabStop = False
        '
        'PictureBoxField59
        '
        Me.PictureBoxField59.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField59.Location = New System.Drawing.Point(10, 280)
        Me.PictureBoxField59.Name = "PictureBoxField59"
        Me.PictureBoxField59.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField59.TabIndex = 1899
        Me.PictureBoxField59.TabStop = False
        '
        'PictureBoxField60
        '
        Me.PictureBoxField60.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField60.Location = New System.Drawing.Point(10, 290)
        Me.PictureBoxField60.Name = "PictureBoxField60"
        Me.PictureBoxField60.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField60.TabIndex = 1900
        Me.PictureBoxField60.TabStop = False
        '
        'PictureBoxField61
        '
        Me.PictureBoxField61.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField61.Location = New System.Drawing.Point(20, 0)
        Me.PictureBoxField61.Name = "PictureBoxField61"
        Me.PictureBoxField61.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField61.TabIndex = 1901
        Me.PictureBoxField61.TabStop = False
        '
        'PictureBoxField62
        '
        Me.PictureBoxField62.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField62.Location = New System.Drawing.Point(20, 10)
        Me.PictureBoxField62.Name = "PictureBoxField62"
        Me.PictureBoxField62.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField62.TabIndex = 1902
        Me.PictureBoxField62.TabStop = False
        '
        'PictureBoxField63
        '
        Me.PictureBoxField63.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField63.Location = New System.Drawing.Point(20, 20)
        Me.PictureBoxField63.Name = "PictureBoxField63"
        Me.PictureBoxField63.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField63.TabIndex = 1903
        Me.PictureBoxField63.TabStop = False
        '
        'PictureBoxField64
        '
        Me.PictureBoxField64.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField64.Location = New System.Drawing.Point(20, 30)
        Me.PictureBoxField64.Name = "PictureBoxField64"
        Me.PictureBoxField64.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField64.TabIndex = 1904
        Me.PictureBoxField64.TabStop = False
        '
        'PictureBoxField65
        '
        Me.PictureBoxField65.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField65.Location = New System.Drawing.Point(20, 40)
        Me.PictureBoxField65.Name = "PictureBoxField65"
        Me.PictureBoxField65.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField65.TabIndex = 1905
        Me.PictureBoxField65.TabStop = False
        '
        'PictureBoxField66
        '
        Me.PictureBoxField66.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField66.Location = New System.Drawing.Point(20, 50)
        Me.PictureBoxField66.Name = "PictureBoxField66"
        Me.PictureBoxField66.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField66.TabIndex = 1906
        Me.PictureBoxField66.TabStop = False
        '
        'PictureBoxField67
        '
        Me.PictureBoxField67.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField67.Location = New System.Drawing.Point(20, 60)
        Me.PictureBoxField67.Name = "PictureBoxField67"
        Me.PictureBoxField67.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField67.TabIndex = 1907
        Me.PictureBoxField67.TabStop = False
        '
        'PictureBoxField68
        '
        Me.PictureBoxField68.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField68.Location = New System.Drawing.Point(20, 70)
        Me.PictureBoxField68.Name = "PictureBoxField68"
        Me.PictureBoxField68.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField68.TabIndex = 1908
        Me.PictureBoxField68.TabStop = False
        '
        'PictureBoxField69
        '
        Me.PictureBoxField69.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField69.Location = New System.Drawing.Point(20, 80)
        Me.PictureBoxField69.Name = "PictureBoxField69"
        Me.PictureBoxField69.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField69.TabIndex = 1909
        Me.PictureBoxField69.TabStop = False
        '
        'PictureBoxField70
        '
        Me.PictureBoxField70.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField70.Location = New System.Drawing.Point(20, 90)
        Me.PictureBoxField70.Name = "PictureBoxField70"
        Me.PictureBoxField70.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField70.TabIndex = 1910
        Me.PictureBoxField70.TabStop = False
        '
        'PictureBoxField71
        '
        Me.PictureBoxField71.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField71.Location = New System.Drawing.Point(20, 100)
        Me.PictureBoxField71.Name = "PictureBoxField71"
        Me.PictureBoxField71.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField71.TabIndex = 1911
        Me.PictureBoxField71.TabStop = False
        '
        'PictureBoxField72
        '
        Me.PictureBoxField72.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField72.Location = New System.Drawing.Point(20, 110)
        Me.PictureBoxField72.Name = "PictureBoxField72"
        Me.PictureBoxField72.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField72.TabIndex = 1912
        Me.PictureBoxField72.TabStop = False
        '
        'PictureBoxField73
        '
        Me.PictureBoxField73.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField73.Location = New System.Drawing.Point(20, 120)
        Me.PictureBoxField73.Name = "PictureBoxField73"
        Me.PictureBoxField73.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField73.TabIndex = 1913
        Me.PictureBoxField73.TabStop = False
        '
        'PictureBoxField74
        '
        Me.PictureBoxField74.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField74.Location = New System.Drawing.Point(20, 130)
        Me.PictureBoxField74.Name = "PictureBoxField74"
        Me.PictureBoxField74.Size = New System.Drawing.Size(10, 10)
    End Sub
End Class
