Partial Class FormGame
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        '
        'PictureBoxField1763
        '
        Me.PictureBoxField1763.Location = New System.Drawing.Point(580, 220)
        Me.PictureBoxField1763.Name = "PictureBoxField1763"
        Me.PictureBoxField1763.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1763.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1763.TabIndex = 3603
        Me.PictureBoxField1763.TabStop = False
        '
        'PictureBoxField1764
        '
        Me.PictureBoxField1764.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1764.Location = New System.Drawing.Point(580, 230)
        Me.PictureBoxField1764.Name = "PictureBoxField1764"
        Me.PictureBoxField1764.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1764.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1764.TabIndex = 3604
        Me.PictureBoxField1764.TabStop = False
        '
        'PictureBoxField1765
        '
        Me.PictureBoxField1765.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1765.Location = New System.Drawing.Point(580, 240)
        Me.PictureBoxField1765.Name = "PictureBoxField1765"
        Me.PictureBoxField1765.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1765.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1765.TabIndex = 3605
        Me.PictureBoxField1765.TabStop = False
        '
        'PictureBoxField1766
        '
        Me.PictureBoxField1766.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1766.Location = New System.Drawing.Point(580, 250)
        Me.PictureBoxField1766.Name = "PictureBoxField1766"
        Me.PictureBoxField1766.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1766.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1766.TabIndex = 3606
        Me.PictureBoxField1766.TabStop = False
        '
        'PictureBoxField1767
        '
        Me.PictureBoxField1767.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1767.Location = New System.Drawing.Point(580, 260)
        Me.PictureBoxField1767.Name = "PictureBoxField1767"
        Me.PictureBoxField1767.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1767.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1767.TabIndex = 3607
        Me.PictureBoxField1767.TabStop = False
        '
        'PictureBoxField1768
        '
        Me.PictureBoxField1768.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1768.Location = New System.Drawing.Point(580, 270)
        Me.PictureBoxField1768.Name = "PictureBoxField1768"
        Me.PictureBoxField1768.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1768.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1768.TabIndex = 3608
        Me.PictureBoxField1768.TabStop = False
        '
        'PictureBoxField1769
        '
        Me.PictureBoxField1769.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1769.Location = New System.Drawing.Point(580, 280)
        Me.PictureBoxField1769.Name = "PictureBoxField1769"
        Me.PictureBoxField1769.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1769.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1769.TabIndex = 3609
        Me.PictureBoxField1769.TabStop = False
        '
        'PictureBoxField1770
        '
        Me.PictureBoxField1770.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1770.Location = New System.Drawing.Point(580, 290)
        Me.PictureBoxField1770.Name = "PictureBoxField1770"
        Me.PictureBoxField1770.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1770.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1770.TabIndex = 3610
        Me.PictureBoxField1770.TabStop = False
        '
        'PictureBoxField1771
        '
        Me.PictureBoxField1771.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1771.Location = New System.Drawing.Point(590, 0)
        Me.PictureBoxField1771.Name = "PictureBoxField1771"
        Me.PictureBoxField1771.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1771.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1771.TabIndex = 3611
        Me.PictureBoxField1771.TabStop = False
        '
        'PictureBoxField1772
        '
        Me.PictureBoxField1772.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1772.Location = New System.Drawing.Point(590, 10)
        Me.PictureBoxField1772.Name = "PictureBoxField1772"
        Me.PictureBoxField1772.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1772.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1772.TabIndex = 3612
        Me.PictureBoxField1772.TabStop = False
        '
        'PictureBoxField1773
        '
        Me.PictureBoxField1773.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1773.Location = New System.Drawing.Point(590, 20)
        Me.PictureBoxField1773.Name = "PictureBoxField1773"
        Me.PictureBoxField1773.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1773.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1773.TabIndex = 3613
        Me.PictureBoxField1773.TabStop = False
        '
        'PictureBoxField1774
        '
        Me.PictureBoxField1774.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1774.Location = New System.Drawing.Point(590, 30)
        Me.PictureBoxField1774.Name = "PictureBoxField1774"
        Me.PictureBoxField1774.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1774.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1774.TabIndex = 3614
        Me.PictureBoxField1774.TabStop = False
        '
        'PictureBoxField1775
        '
        Me.PictureBoxField1775.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1775.Location = New System.Drawing.Point(590, 40)
        Me.PictureBoxField1775.Name = "PictureBoxField1775"
        Me.PictureBoxField1775.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1775.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1775.TabIndex = 3615
        Me.PictureBoxField1775.TabStop = False
        '
        'PictureBoxField1776
        '
        Me.PictureBoxField1776.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1776.Location = New System.Drawing.Point(590, 50)
        Me.PictureBoxField1776.Name = "PictureBoxField1776"
        Me.PictureBoxField1776.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1776.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1776.TabIndex = 3616
        Me.PictureBoxField1776.TabStop = False
        '
        'PictureBoxField1777
        '
        Me.PictureBoxField1777.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1777.Location = New System.Drawing.Point(590, 60)
        Me.PictureBoxField1777.Name = "PictureBoxField1777"
        Me.PictureBoxField1777.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1777.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1777.TabIndex = 3617
        Me.PictureBoxField1777.TabStop = False
        '
        'PictureBoxField1778
        '
        Me.PictureBoxField1778.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1778.Location = New System.Drawing.Point(590, 70)
        Me.PictureBoxField1778.Name = "PictureBoxField1778"
        Me.PictureBoxField1778.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1778.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1778.TabIndex = 3618
        Me.PictureBoxField1778.TabStop = False
        '
        'PictureBoxField1779
        '
        Me.PictureBoxField1779.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1779.Location = New System.Drawing.Point(590, 80)
        Me.PictureBoxField1779.Name = "PictureBoxField1779"
        Me.PictureBoxField1779.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1779.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1779.TabIndex = 3619
        Me.PictureBoxField1779.TabStop = False
        '
        'PictureBoxField1780
        '
        Me.PictureBoxField1780.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1780.Location = New System.Drawing.Point(590, 90)
        Me.PictureBoxField1780.Name = "PictureBoxField1780"
        Me.PictureBoxField1780.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1780.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1780.TabIndex = 3620
        Me.PictureBoxField1780.TabStop = False
        '
        'PictureBoxField1781
        '
        Me.PictureBoxField1781.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1781.Location = New System.Drawing.Point(590, 100)
        Me.PictureBoxField1781.Name = "PictureBoxField1781"
        Me.PictureBoxField1781.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1781.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1781.TabIndex = 3621
        Me.PictureBoxField1781.TabStop = False
        '
        'PictureBoxField1782
        '
        Me.PictureBoxField1782.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1782.Location = New System.Drawing.Point(590, 110)
        Me.PictureBoxField1782.Name = "PictureBoxField1782"
        Me.PictureBoxField1782.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1782.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1782.TabIndex = 3622
        Me.PictureBoxField1782.TabStop = False
        '
        'PictureBoxField1783
        '
        Me.PictureBoxField1783.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1783.Location = New System.Drawing.Point(590, 120)
        Me.PictureBoxField1783.Name = "PictureBoxField1783"
        Me.PictureBoxField1783.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1783.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1783.TabIndex = 3623
        Me.PictureBoxField1783.TabStop = False
        '
        'PictureBoxField1784
        '
        Me.PictureBoxField1784.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1784.Location = New System.Drawing.Point(590, 130)
        Me.PictureBoxField1784.Name = "PictureBoxField1784"
        Me.PictureBoxField1784.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1784.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1784.TabIndex = 3624
        Me.PictureBoxField1784.TabStop = False
        '
        'PictureBoxField1785
        '
        Me.PictureBoxField1785.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1785.Location = New System.Drawing.Point(590, 140)
        Me.PictureBoxField1785.Name = "PictureBoxField1785"
        Me.PictureBoxField1785.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1785.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1785.TabIndex = 3625
        Me.PictureBoxField1785.TabStop = False
        '
        'PictureBoxField1786
        '
        Me.PictureBoxField1786.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1786.Location = New System.Drawing.Point(590, 150)
        Me.PictureBoxField1786.Name = "PictureBoxField1786"
        Me.PictureBoxField1786.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1786.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1786.TabIndex = 3626
        Me.PictureBoxField1786.TabStop = False
        '
        'PictureBoxField1787
        '
        Me.PictureBoxField1787.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1787.Location = New System.Drawing.Point(590, 160)
        Me.PictureBoxField1787.Name = "PictureBoxField1787"
        Me.PictureBoxField1787.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1787.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1787.TabIndex = 3627
        Me.PictureBoxField1787.TabStop = False
        '
        'PictureBoxField1788
        '
        Me.PictureBoxField1788.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1788.Location = New System.Drawing.Point(590, 170)
        Me.PictureBoxField1788.Name = "PictureBoxField1788"
        Me.PictureBoxField1788.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1788.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1788.TabIndex = 3628
        Me.PictureBoxField1788.TabStop = False
        '
        'PictureBoxField1789
        '
        Me.PictureBoxField1789.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1789.Location = New System.Drawing.Point(590, 180)
        Me.PictureBoxField1789.Name = "PictureBoxField1789"
        Me.PictureBoxField1789.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1789.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1789.TabIndex = 3629
        Me.PictureBoxField1789.TabStop = False
        '
        'PictureBoxField1790
        '
        Me.PictureBoxField1790.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1790.Location = New System.Drawing.Point(590, 190)
        Me.PictureBoxField1790.Name = "PictureBoxField1790"
        Me.PictureBoxField1790.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1790.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1790.TabIndex = 3630
        Me.PictureBoxField1790.TabStop = False
        '
        'PictureBoxField1791
        '
        Me.PictureBoxField1791.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1791.Location = New System.Drawing.Point(590, 200)
        Me.PictureBoxField1791.Name = "PictureBoxField1791"
        Me.PictureBoxField1791.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1791.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1791.TabIndex = 3631
        Me.PictureBoxField1791.TabStop = False
        '
        'PictureBoxField1792
        '
        Me.PictureBoxField1792.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1792.Location = New System.Drawing.Point(590, 210)
        Me.PictureBoxField1792.Name = "PictureBoxField1792"
        Me.PictureBoxField1792.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1792.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1792.TabIndex = 3632
        Me.PictureBoxField1792.TabStop = False
        '
        'PictureBoxField1793
        '
        Me.PictureBoxField1793.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1793.Location = New System.Drawing.Point(590, 220)
        Me.PictureBoxField1793.Name = "PictureBoxField1793"
        Me.PictureBoxField1793.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1793.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1793.TabIndex = 3633
        Me.PictureBoxField1793.TabStop = False
        '
        'PictureBoxField1794
        '
        Me.PictureBoxField1794.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1794.Location = New System.Drawing.Point(590, 230)
        Me.PictureBoxField1794.Name = "PictureBoxField1794"
        Me.PictureBoxField1794.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1794.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1794.TabIndex = 3634
        Me.PictureBoxField1794.TabStop = False
        '
        'PictureBoxField1795
        '
        Me.PictureBoxField1795.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1795.Location = New System.Drawing.Point(590, 240)
        Me.PictureBoxField1795.Name = "PictureBoxField1795"
        Me.PictureBoxField1795.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1795.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1795.TabIndex = 3635
        Me.PictureBoxField1795.TabStop = False
        '
        'PictureBoxField1796
        '
        Me.PictureBoxField1796.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1796.Location = New System.Drawing.Point(590, 250)
        Me.PictureBoxField1796.Name = "PictureBoxField1796"
        Me.PictureBoxField1796.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1796.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1796.TabIndex = 3636
        Me.PictureBoxField1796.TabStop = False
        '
        'PictureBoxField1797
        '
        Me.PictureBoxField1797.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1797.Location = New System.Drawing.Point(590, 260)
        Me.PictureBoxField1797.Name = "PictureBoxField1797"
        Me.PictureBoxField1797.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1797.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1797.TabIndex = 3637
        Me.PictureBoxField1797.TabStop = False
        '
        'PictureBoxField1798
        '
        Me.PictureBoxField1798.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1798.Location = New System.Drawing.Point(590, 270)
        Me.PictureBoxField1798.Name = "PictureBoxField1798"
        Me.PictureBoxField1798.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1798.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1798.TabIndex = 3638
        Me.PictureBoxField1798.TabStop = False
        '
        'PictureBoxField1799
        '
        Me.PictureBoxField1799.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1799.Location = New System.Drawing.Point(590, 280)
        Me.PictureBoxField1799.Name = "PictureBoxField1799"
        Me.PictureBoxField1799.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1799.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1799.TabIndex = 3639
        Me.PictureBoxField1799.TabStop = False
        '
        'PictureBoxField1800
        '
        Me.PictureBoxField1800.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1800.Location = New System.Drawing.Point(590, 290)
        Me.PictureBoxField1800.Name = "PictureBoxField1800"
        Me.PictureBoxField1800.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1800.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1800.TabIndex = 3640
        Me.PictureBoxField1800.TabStop = False
        '
        'TimerDelay
        '
        Me.TimerDelay.Interval = 1
        '
        'FormGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.BackgroundGray
        Me.ClientSize = New System.Drawing.Size(800, 400)
        Me.Controls.Add(Me.PictureBoxField1)
        Me.Controls.Add(Me.PictureBoxField2)
        Me.Controls.Add(Me.PictureBoxField3)
        Me.Controls.Add(Me.PictureBoxField4)
        Me.Controls.Add(Me.PictureBoxField5)
        Me.Controls.Add(Me.PictureBoxField6)
        Me.Controls.Add(Me.PictureBoxField7)
        Me.Controls.Add(Me.PictureBoxField8)
        Me.Controls.Add(Me.PictureBoxField9)
        Me.Controls.Add(Me.PictureBoxField10)
        Me.Controls.Add(Me.PictureBoxField11)
        Me.Controls.Add(Me.PictureBoxField12)
        Me.Controls.Add(Me.PictureBoxField13)
        Me.Controls.Add(Me.PictureBoxField14)
        Me.Controls.Add(Me.PictureBoxField15)
        Me.Controls.Add(Me.PictureBoxField16)
        Me.Controls.Add(Me.PictureBoxField17)
        Me.Controls.Add(Me.PictureBoxField18)
        Me.Controls.Add(Me.PictureBoxField19)
        Me.Controls.Add(Me.PictureBoxField20)
        Me.Controls.Add(Me.PictureBoxField21)
        Me.Controls.Add(Me.PictureBoxField22)
        Me.Controls.Add(Me.PictureBoxField23)
        Me.Controls.Add(Me.PictureBoxField24)
        Me.Controls.Add(Me.PictureBoxField25)
        Me.Controls.Add(Me.PictureBoxField26)
        Me.Controls.Add(Me.PictureBoxField27)
        Me.Controls.Add(Me.PictureBoxField28)
        Me.Controls.Add(Me.PictureBoxField29)
        Me.Controls.Add(Me.PictureBoxField30)
        Me.Controls.Add(Me.PictureBoxField31)
        Me.Controls.Add(Me.PictureBoxField32)
        Me.Controls.Add(Me.PictureBoxField33)
        Me.Controls.Add(Me.PictureBoxField34)
        Me.Controls.Add(Me.PictureBoxField35)
        Me.Controls.Add(Me.PictureBoxField36)
        Me.Controls.Add(Me.PictureBoxField37)
        Me.Controls.Add(Me.PictureBoxField38)
        Me.Controls.Add(Me.PictureBoxField39)
        Me.Controls.Add(Me.PictureBoxField40)
        Me.Controls.Add(Me.PictureBoxField41)
        Me.Controls.Add(Me.PictureBoxField42)
        Me.Controls.Add(Me.PictureBoxField43)
        Me.Controls.Add(Me.PictureBoxField44)
        Me.Controls.Add(Me.PictureBoxField45)
        Me.Controls.Add(Me.PictureBoxField46)
        Me.Controls.Add(Me.PictureBoxField47)
        Me.Controls.Add(Me.PictureBoxField48)
        Me.Controls.Add(Me.PictureBoxField49)
        Me.Controls.Add(Me.PictureBoxField50)
        Me.Controls.Add(Me.PictureBoxField51)
        Me.Controls.Add(Me.PictureBoxField52)
        Me.Controls.Add(Me.PictureBoxField53)
        Me.Controls.Add(Me.PictureBoxField54)
        Me.Controls.Add(Me.PictureBoxField55)
        Me.Controls.Add(Me.PictureBoxField56)
        Me.Controls.Add(Me.PictureBoxField57)
        Me.Controls.Add(Me.PictureBoxField58)
        Me.Controls.Add(Me.PictureBoxField59)
        Me.Controls.Add(Me.PictureBoxField60)
        Me.Controls.Add(Me.PictureBoxField61)
        Me.Controls.Add(Me.PictureBoxField62)
        Me.Controls.Add(Me.PictureBoxField63)
        Me.Controls.Add(Me.PictureBoxField64)
        Me.Controls.Add(Me.PictureBoxField65)
        Me.Controls.Add(Me.PictureBoxField66)
        Me.Controls.Add(Me.PictureBoxField67)
        Me.Controls.Add(Me.PictureBoxField68)
        Me.Controls.Add(Me.PictureBoxField69)
        Me.Controls.Add(Me.PictureBoxField70)
        Me.Controls.Add(Me.PictureBoxField71)
        Me.Controls.Add(Me.PictureBoxField72)
        Me.Controls.Add(Me.PictureBoxField73)
        Me.Controls.Add(Me.PictureBoxField74)
        Me.Controls.Add(Me.PictureBoxField75)
        Me.Controls.Add(Me.PictureBoxField76)
        Me.Controls.Add(Me.PictureBoxField77)
        Me.Controls.Add(Me.PictureBoxField78)
        Me.Controls.Add(Me.PictureBoxField79)
        Me.Controls.Add(Me.PictureBoxField80)
        Me.Controls.Add(Me.PictureBoxField81)
        Me.Controls.Add(Me.PictureBoxField82)
        Me.Controls.Add(Me.PictureBoxField83)
        Me.Controls.Add(Me.PictureBoxField84)
        Me.Controls.Add(Me.PictureBoxField85)
        Me.Controls.Add(Me.PictureBoxField86)
        Me.Controls.Add(Me.PictureBoxField87)
        Me.Controls.Add(Me.PictureBoxField88)
        Me.Controls.Add(Me.PictureBoxField89)
        Me.Controls.Add(Me.PictureBoxField90)
        Me.Controls.Add(Me.PictureBoxField91)
        Me.Controls.Add(Me.PictureBoxField92)
        Me.Controls.Add(Me.PictureBoxField93)
        Me.Controls.Add(Me.PictureBoxField94)
        Me.Controls.Add(Me.PictureBoxField95)
        Me.Controls.Add(Me.PictureBoxField96)
        Me.Controls.Add(Me.PictureBoxField97)
        Me.Controls.Add(Me.PictureBoxField98)
        Me.Controls.Add(Me.PictureBoxField99)
        Me.Controls.Add(Me.PictureBoxField100)
        Me.Controls.Add(Me.PictureBoxField101)
        Me.Controls.Add(Me.PictureBoxField102)
        Me.Controls.Add(Me.PictureBoxField103)
        Me.Controls.Add(Me.PictureBoxField104)
        Me.Controls.Add(Me.PictureBoxField105)
        Me.Controls.Add(Me.PictureBoxField106)
        Me.Controls.Add(Me.PictureBoxField107)
        Me.Controls.Add(Me.PictureBoxField108)
        Me.Controls.Add(Me.PictureBoxField109)
        Me.Controls.Add(Me.PictureBoxField110)
        Me.Controls.Add(Me.PictureBoxField111)
        Me.Controls.Add(Me.PictureBoxField112)
        Me.Controls.Add(Me.PictureBoxField113)
        Me.Controls.Add(Me.PictureBoxField114)
        Me.Controls.Add(Me.PictureBoxField115)
        Me.Controls.Add(Me.PictureBoxField116)
        Me.Controls.Add(Me.PictureBoxField117)
        Me.Controls.Add(Me.PictureBoxField118)
        Me.Controls.Add(Me.PictureBoxField119)
        Me.Controls.Add(Me.PictureBoxField120)
        Me.Controls.Add(Me.PictureBoxField121)
        Me.Controls.Add(Me.PictureBoxField122)
        Me.Controls.Add(Me.PictureBoxField123)
        Me.Controls.Add(Me.PictureBoxField124)
        Me.Controls.Add(Me.PictureBoxField125)
        Me.Controls.Add(Me.PictureBoxField126)
        Me.Controls.Add(Me.PictureBoxField127)
        Me.Controls.Add(Me.PictureBoxField128)
        Me.Controls.Add(Me.PictureBoxField129)
        Me.Controls.Add(Me.PictureBoxField130)
        Me.Controls.Add(Me.PictureBoxField131)
        Me.Controls.Add(Me.PictureBoxField132)
        Me.Controls.Add(Me.PictureBoxField133)
        Me.Controls.Add(Me.PictureBoxField134)
        Me.Controls.Add(Me.PictureBoxField135)
        Me.Controls.Add(Me.PictureBoxField136)
        Me.Controls.Add(Me.PictureBoxField137)
        Me.Controls.Add(Me.PictureBoxField138)
        Me.Controls.Add(Me.PictureBoxField139)
        Me.Controls.Add(Me.PictureBoxField140)
        Me.Controls.Add(Me.PictureBoxField141)
        Me.Controls.Add(Me.PictureBoxField142)
        Me.Controls.Add(Me.PictureBoxField143)
        Me.Controls.Add(Me.PictureBoxField144)
        Me.Controls.Add(Me.PictureBoxField145)
        Me.Controls.Add(Me.PictureBoxField146)
        Me.Controls.Add(Me.PictureBoxField147)
        Me.Controls.Add(Me.PictureBoxField148)
        Me.Controls.Add(Me.PictureBoxField149)
        Me.Controls.Add(Me.PictureBoxField150)
        Me.Controls.Add(Me.PictureBoxField151)
        Me.Controls.Add(Me.PictureBoxField152)
        Me.Controls.Add(Me.PictureBoxField153)
        Me.Controls.Add(Me.PictureBoxField154)
        Me.Controls.Add(Me.PictureBoxField155)
        Me.Controls.Add(Me.PictureBoxField156)
        Me.Controls.Add(Me.PictureBoxField157)
        Me.Controls.Add(Me.PictureBoxField158)
        Me.Controls.Add(Me.PictureBoxField159)
        Me.Controls.Add(Me.PictureBoxField160)
        Me.Controls.Add(Me.PictureBoxField161)
        Me.Controls.Add(Me.PictureBoxField162)
        Me.Controls.Add(Me.PictureBoxField163)
        Me.Controls.Add(Me.PictureBoxField164)
        Me.Controls.Add(Me.PictureBoxField165)
        Me.Controls.Add(Me.PictureBoxField166)
        Me.Controls.Add(Me.PictureBoxField167)
        Me.Controls.Add(Me.PictureBoxField168)
        Me.Controls.Add(Me.PictureBoxField169)
        Me.Controls.Add(Me.PictureBoxField170)
        Me.Controls.Add(Me.PictureBoxField171)
        Me.Controls.Add(Me.PictureBoxField172)
        Me.Controls.Add(Me.PictureBoxField173)
        Me.Controls.Add(Me.PictureBoxField174)
        Me.Controls.Add(Me.PictureBoxField175)
        Me.Controls.Add(Me.PictureBoxField176)
        Me.Controls.Add(Me.PictureBoxField177)
        Me.Controls.Add(Me.PictureBoxField178)
        Me.Controls.Add(Me.PictureBoxField179)
        Me.Controls.Add(Me.PictureBoxField180)
        Me.Controls.Add(Me.PictureBoxField181)
        Me.Controls.Add(Me.PictureBoxField182)
        Me.Controls.Add(Me.PictureBoxField183)
        Me.Controls.Add(Me.PictureBoxField184)
        Me.Controls.Add(Me.PictureBoxField185)
        Me.Controls.Add(Me.PictureBoxField186)
        Me.Controls.Add(Me.PictureBoxField187)
        Me.Controls.Add(Me.PictureBoxField188)
        Me.Controls.Add(Me.PictureBoxField189)
        Me.Controls.Add(Me.PictureBoxField190)
        Me.Controls.Add(Me.PictureBoxField191)
        Me.Controls.Add(Me.PictureBoxField192)
        Me.Controls.Add(Me.PictureBoxField193)
        Me.Controls.Add(Me.PictureBoxField194)
        Me.Controls.Add(Me.PictureBoxField195)
        Me.Controls.Add(Me.PictureBoxField196)
        Me.Controls.Add(Me.PictureBoxField197)
        Me.Controls.Add(Me.PictureBoxField198)
        Me.Controls.Add(Me.PictureBoxField199)
        Me.Controls.Add(Me.PictureBoxField200)
        Me.Controls.Add(Me.PictureBoxField201)
        Me.Controls.Add(Me.PictureBoxField202)
        Me.Controls.Add(Me.PictureBoxField203)
        Me.Controls.Add(Me.PictureBoxField204)
        Me.Controls.Add(Me.PictureBoxField205)
        Me.Controls.Add(Me.PictureBoxField206)
        Me.Controls.Add(Me.PictureBoxField207)
        Me.Controls.Add(Me.PictureBoxField208)
        Me.Controls.Add(Me.PictureBoxField209)
        Me.Controls.Add(Me.PictureBoxField210)
        Me.Controls.Add(Me.PictureBoxField211)
        Me.Controls.Add(Me.PictureBoxField212)
        Me.Controls.Add(Me.PictureBoxField213)
        Me.Controls.Add(Me.PictureBoxField214)
        Me.Controls.Add(Me.PictureBoxField215)
        Me.Controls.Add(Me.PictureBoxField216)
        Me.Controls.Add(Me.PictureBoxField217)
        Me.Controls.Add(Me.PictureBoxField218)
        Me.Controls.Add(Me.PictureBoxField219)
        Me.Controls.Add(Me.PictureBoxField220)
        Me.Controls.Add(Me.PictureBoxField221)
        Me.Controls.Add(Me.PictureBoxField222)
        Me.Controls.Add(Me.PictureBoxField223)
        Me.Controls.Add(Me.PictureBoxField224)
        Me.Controls.Add(Me.PictureBoxField225)
        Me.Controls.Add(Me.PictureBoxField226)
        Me.Controls.Add(Me.PictureBoxField227)
        Me.Controls.Add(Me.PictureBoxField228)
        Me.Controls.Add(Me.PictureBoxField229)
        Me.Controls.Add(Me.PictureBoxField230)
        Me.Controls.Add(Me.PictureBoxField231)
        Me.Controls.Add(Me.PictureBoxField232)
        Me.Controls.Add(Me.PictureBoxField233)
        Me.Controls.Add(Me.PictureBoxField234)
        Me.Controls.Add(Me.PictureBoxField235)
        Me.Controls.Add(Me.PictureBoxField236)
        Me.Controls.Add(Me.PictureBoxField237)
        Me.Controls.Add(Me.PictureBoxField238)
        Me.Controls.Add(Me.PictureBoxField239)
        Me.Controls.Add(Me.PictureBoxField240)
        Me.Controls.Add(Me.PictureBoxField241)
        Me.Controls.Add(Me.PictureBoxField242)
        Me.Controls.Add(Me.PictureBoxField243)
        Me.Controls.Add(Me.PictureBoxField244)
        Me.Controls.Add(Me.PictureBoxField245)
        Me.Controls.Add(Me.PictureBoxField246)
        Me.Controls.Add(Me.PictureBoxField247)
        Me.Controls.Add(Me.PictureBoxField248)
        Me.Controls.Add(Me.PictureBoxField249)
        Me.Controls.Add(Me.PictureBoxField250)
        Me.Controls.Add(Me.PictureBoxField251)
        Me.Controls.Add(Me.PictureBoxField252)
        Me.Controls.Add(Me.PictureBoxField253)
        Me.Controls.Add(Me.PictureBoxField254)
        Me.Controls.Add(Me.PictureBoxField255)
        Me.Controls.Add(Me.PictureBoxField256)
        Me.Controls.Add(Me.PictureBoxField257)
        Me.Controls.Add(Me.PictureBoxField258)
        Me.Controls.Add(Me.PictureBoxField259)
        Me.Controls.Add(Me.PictureBoxField260)
        Me.Controls.Add(Me.PictureBoxField261)
        Me.Controls.Add(Me.PictureBoxField262)
        Me.Controls.Add(Me.PictureBoxField263)
        Me.Controls.Add(Me.PictureBoxField264)
        Me.Controls.Add(Me.PictureBoxField265)
        Me.Controls.Add(Me.PictureBoxField266)
        Me.Controls.Add(Me.PictureBoxField267)
        Me.Controls.Add(Me.PictureBoxField268)
        Me.Controls.Add(Me.PictureBoxField269)
        Me.Controls.Add(Me.PictureBoxField270)
        Me.Controls.Add(Me.PictureBoxField271)
        Me.Controls.Add(Me.PictureBoxField272)
        Me.Controls.Add(Me.PictureBoxField273)
        Me.Controls.Add(Me.PictureBoxField274)
        Me.Controls.Add(Me.PictureBoxField275)
        Me.Controls.Add(Me.PictureBoxField276)
        Me.Controls.Add(Me.PictureBoxField277)
        Me.Controls.Add(Me.PictureBoxField278)
        Me.Controls.Add(Me.PictureBoxField279)
        Me.Controls.Add(Me.PictureBoxField280)
        Me.Controls.Add(Me.PictureBoxField281)
        Me.Controls.Add(Me.PictureBoxField282)
        Me.Controls.Add(Me.PictureBoxField283)
        Me.Controls.Add(Me.PictureBoxField284)
        Me.Controls.Add(Me.PictureBoxField285)
        Me.Controls.Add(Me.PictureBoxField286)
        Me.Controls.Add(Me.PictureBoxField287)
        Me.Controls.Add(Me.PictureBoxField288)
        Me.Controls.Add(Me.PictureBoxField289)
        Me.Controls.Add(Me.PictureBoxField290)
        Me.Controls.Add(Me.PictureBoxField291)
        Me.Controls.Add(Me.PictureBoxField292)
        Me.Controls.Add(Me.PictureBoxField293)
        Me.Controls.Add(Me.PictureBoxField294)
        Me.Controls.Add(Me.PictureBoxField295)
        Me.Controls.Add(Me.PictureBoxField296)
        Me.Controls.Add(Me.PictureBoxField297)
        Me.Controls.Add(Me.PictureBoxField298)
        Me.Controls.Add(Me.PictureBoxField299)
        Me.Controls.Add(Me.PictureBoxField300)
        Me.Controls.Add(Me.PictureBoxField301)
        Me.Controls.Add(Me.PictureBoxField302)
        Me.Controls.Add(Me.PictureBoxField303)
        Me.Controls.Add(Me.PictureBoxField304)
        Me.Controls.Add(Me.PictureBoxField305)
        Me.Controls.Add(Me.PictureBoxField306)
        Me.Controls.Add(Me.PictureBoxField307)
        Me.Controls.Add(Me.PictureBoxField308)
        Me.Controls.Add(Me.PictureBoxField309)
        Me.Controls.Add(Me.PictureBoxField310)
        Me.Controls.Add(Me.PictureBoxField311)
        Me.Controls.Add(Me.PictureBoxField312)
        Me.Controls.Add(Me.PictureBoxField313)
        Me.Controls.Add(Me.PictureBoxField314)
        Me.Controls.Add(Me.PictureBoxField315)
        Me.Controls.Add(Me.PictureBoxField316)
        Me.Controls.Add(Me.PictureBoxField317)
        Me.Controls.Add(Me.PictureBoxField318)
        Me.Controls.Add(Me.PictureBoxField319)
        Me.Controls.Add(Me.PictureBoxField320)
        Me.Controls.Add(Me.PictureBoxField321)
        Me.Controls.Add(Me.PictureBoxField322)
        Me.Controls.Add(Me.PictureBoxField323)
        Me.Controls.Add(Me.PictureBoxField324)
        Me.Controls.Add(Me.PictureBoxField325)
        Me.Controls.Add(Me.PictureBoxField326)
        Me.Controls.Add(Me.PictureBoxField327)
        Me.Controls.Add(Me.PictureBoxField328)
        Me.Controls.Add(Me.PictureBoxField329)
        Me.Controls.Add(Me.PictureBoxField330)
        Me.Controls.Add(Me.PictureBoxField331)
        Me.Controls.Add(Me.PictureBoxField332)
        Me.Controls.Add(Me.PictureBoxField333)
        Me.Controls.Add(Me.PictureBoxField334)
        Me.Controls.Add(Me.PictureBoxField335)
        Me.Controls.Add(Me.PictureBoxField336)
        Me.Controls.Add(Me.PictureBoxField337)
        Me.Controls.Add(Me.PictureBoxField338)
        Me.Controls.Add(Me.PictureBoxField339)
        Me.Controls.Add(Me.PictureBoxField340)
        Me.Controls.Add(Me.PictureBoxField341)
        Me.Controls.Add(Me.PictureBoxField342)
        Me.Controls.Add(Me.PictureBoxField343)
        Me.Controls.Add(Me.PictureBoxField344)
        Me.Controls.Add(Me.PictureBoxField345)
        Me.Controls.Add(Me.PictureBoxField346)
        Me.Controls.Add(Me.PictureBoxField347)
        Me.Controls.Add(Me.PictureBoxField348)
        Me.Controls.Add(Me.PictureBoxField349)
        Me.Controls.Add(Me.PictureBoxField350)
        Me.Controls.Add(Me.PictureBoxField351)
        Me.Controls.Add(Me.PictureBoxField352)
        Me.Controls.Add(Me.PictureBoxField353)
        Me.Controls.Add(Me.PictureBoxField354)
        Me.Controls.Add(Me.PictureBoxField355)
        Me.Controls.Add(Me.PictureBoxField356)
        Me.Controls.Add(Me.PictureBoxField357)
        Me.Controls.Add(Me.PictureBoxField358)
        Me.Controls.Add(Me.PictureBoxField359)
        Me.Controls.Add(Me.PictureBoxField360)
        Me.Controls.Add(Me.PictureBoxField361)
        Me.Controls.Add(Me.PictureBoxField362)
        Me.Controls.Add(Me.PictureBoxField363)
        Me.Controls.Add(Me.PictureBoxField364)
        Me.Controls.Add(Me.PictureBoxField365)
        Me.Controls.Add(Me.PictureBoxField366)
        Me.Controls.Add(Me.PictureBoxField367)
        Me.Controls.Add(Me.PictureBoxField368)
        Me.Controls.Add(Me.PictureBoxField369)
        Me.Controls.Add(Me.PictureBoxField370)
        Me.Controls.Add(Me.PictureBoxField371)
        Me.Controls.Add(Me.PictureBoxField372)
        Me.Controls.Add(Me.PictureBoxField373)
        Me.Controls.Add(Me.PictureBoxField374)
        Me.Controls.Add(Me.PictureBoxField375)
        Me.Controls.Add(Me.PictureBoxField376)
        Me.Controls.Add(Me.PictureBoxField377)
        Me.Controls.Add(Me.PictureBoxField378)
        Me.Controls.Add(Me.PictureBoxField379)
        Me.Controls.Add(Me.PictureBoxField380)
        Me.Controls.Add(Me.PictureBoxField381)
        Me.Controls.Add(Me.PictureBoxField382)
        Me.Controls.Add(Me.PictureBoxField383)
        Me.Controls.Add(Me.PictureBoxField384)
        Me.Controls.Add(Me.PictureBoxField385)
        Me.Controls.Add(Me.PictureBoxField386)
        Me.Controls.Add(Me.PictureBoxField387)
        Me.Controls.Add(Me.PictureBoxField388)
        Me.Controls.Add(Me.PictureBoxField389)
        Me.Controls.Add(Me.PictureBoxField390)
        Me.Controls.Add(Me.PictureBoxField391)
        Me.Controls.Add(Me.PictureBoxField392)
        Me.Controls.Add(Me.PictureBoxField393)
        Me.Controls.Add(Me.PictureBoxField394)
        Me.Controls.Add(Me.PictureBoxField395)
        Me.Controls.Add(Me.PictureBoxField396)
        Me.Controls.Add(Me.PictureBoxField397)
        Me.Controls.Add(Me.PictureBoxField398)
        Me.Controls.Add(Me.PictureBoxField399)
        Me.Controls.Add(Me.PictureBoxField400)
        Me.Controls.Add(Me.PictureBoxField401)
        Me.Controls.Add(Me.PictureBoxField402)
        Me.Controls.Add(Me.PictureBoxField403)
        Me.Controls.Add(Me.PictureBoxField404)
        Me.Controls.Add(Me.PictureBoxField405)
        Me.Controls.Add(Me.PictureBoxField406)
        Me.Controls.Add(Me.PictureBoxField407)
        Me.Controls.Add(Me.PictureBoxField408)
        Me.Controls.Add(Me.PictureBoxField409)
        Me.Controls.Add(Me.PictureBoxField410)
        Me.Controls.Add(Me.PictureBoxField411)
        Me.Controls.Add(Me.PictureBoxField412)
        Me.Controls.Add(Me.PictureBoxField413)
        Me.Controls.Add(Me.PictureBoxField414)
        Me.Controls.Add(Me.PictureBoxField415)
        Me.Controls.Add(Me.PictureBoxField416)
        Me.Controls.Add(Me.PictureBoxField417)
        Me.Controls.Add(Me.PictureBoxField418)
        Me.Controls.Add(Me.PictureBoxField419)
        Me.Controls.Add(Me.PictureBoxField420)
        Me.Controls.Add(Me.PictureBoxField421)
        Me.Controls.Add(Me.PictureBoxField422)
        Me.Controls.Add(Me.PictureBoxField423)
        Me.Controls.Add(Me.PictureBoxField424)
        Me.Controls.Add(Me.PictureBoxField425)
        Me.Controls.Add(Me.PictureBoxField426)
        Me.Controls.Add(Me.PictureBoxField427)
        Me.Controls.Add(Me.PictureBoxField428)
        Me.Controls.Add(Me.PictureBoxField429)
        Me.Controls.Add(Me.PictureBoxField430)
        Me.Controls.Add(Me.PictureBoxField431)
        Me.Controls.Add(Me.PictureBoxField432)
        Me.Controls.Add(Me.PictureBoxField433)
        Me.Controls.Add(Me.PictureBoxField434)
        Me.Controls.Add(Me.PictureBoxField435)
        Me.Controls.Add(Me.PictureBoxField436)
        Me.Controls.Add(Me.PictureBoxField437)
        Me.Controls.Add(Me.PictureBoxField438)
        Me.Controls.Add(Me.PictureBoxField439)
        Me.Controls.Add(Me.PictureBoxField440)
        Me.Controls.Add(Me.PictureBoxField441)
        Me.Controls.Add(Me.PictureBoxField442)
        Me.Controls.Add(Me.PictureBoxField443)
        Me.Controls.Add(Me.PictureBoxField444)
        Me.Controls.Add(Me.PictureBoxField445)
        Me.Controls.Add(Me.PictureBoxField446)
        Me.Controls.Add(Me.PictureBoxField447)
        Me.Controls.Add(Me.PictureBoxField448)
        Me.Controls.Add(Me.PictureBoxField449)
        Me.Controls.Add(Me.PictureBoxField450)
        Me.Controls.Add(Me.PictureBoxField451)
        Me.Controls.Add(Me.PictureBoxField452)
        Me.Controls.Add(Me.PictureBoxField453)
        Me.Controls.Add(Me.PictureBoxField454)
        Me.Controls.Add(Me.PictureBoxField455)
        Me.Controls.Add(Me.PictureBoxField456)
        Me.Controls.Add(Me.PictureBoxField457)
        Me.Controls.Add(Me.PictureBoxField458)
        Me.Controls.Add(Me.PictureBoxField459)
        Me.Controls.Add(Me.PictureBoxField460)
        Me.Controls.Add(Me.PictureBoxField461)
        Me.Controls.Add(Me.PictureBoxField462)
        Me.Controls.Add(Me.PictureBoxField463)
        Me.Controls.Add(Me.PictureBoxField464)
        Me.Controls.Add(Me.PictureBoxField465)
        Me.Controls.Add(Me.PictureBoxField466)
        Me.Controls.Add(Me.PictureBoxField467)
        Me.Controls.Add(Me.PictureBoxField468)
        Me.Controls.Add(Me.PictureBoxField469)
        Me.Controls.Add(Me.PictureBoxField470)
        Me.Controls.Add(Me.PictureBoxField471)
        Me.Controls.Add(Me.PictureBoxField472)
        Me.Controls.Add(Me.PictureBoxField473)
        Me.Controls.Add(Me.PictureBoxField474)
        Me.Controls.Add(Me.PictureBoxField475)
        Me.Controls.Add(Me.PictureBoxField476)
        Me.Controls.Add(Me.PictureBoxField477)
        Me.Controls.Add(Me.PictureBoxField478)
        Me.Controls.Add(Me.PictureBoxField479)
        Me.Controls.Add(Me.PictureBoxField480)
        Me.Controls.Add(Me.PictureBoxField481)
        Me.Controls.Add(Me.PictureBoxField482)
        Me.Controls.Add(Me.PictureBoxField483)
        Me.Controls.Add(Me.PictureBoxField484)
        Me.Controls.Add(Me.PictureBoxField485)
        Me.Controls.Add(Me.PictureBoxField486)
        Me.Controls.Add(Me.PictureBoxField487)
        Me.Controls.Add(Me.PictureBoxField488)
        Me.Controls.Add(Me.PictureBoxField489)
        Me.Controls.Add(Me.PictureBoxField490)
        Me.Controls.Add(Me.PictureBoxField491)
        Me.Controls.Add(Me.PictureBoxField492)
        Me.Controls.Add(Me.PictureBoxField493)
        Me.Controls.Add(Me.PictureBoxField494)
        Me.Controls.Add(Me.PictureBoxField495)
        Me.Controls.Add(Me.PictureBoxField496)
        Me.Controls.Add(Me.PictureBoxField497)
        Me.Controls.Add(Me.PictureBoxField498)
        Me.Controls.Add(Me.PictureBoxField499)
        Me.Controls.Add(Me.PictureBoxField500)
        Me.Controls.Add(Me.PictureBoxField501)
        Me.Controls.Add(Me.PictureBoxField502)
        Me.Controls.Add(Me.PictureBoxField503)
        Me.Controls.Add(Me.PictureBoxField504)
        Me.Controls.Add(Me.PictureBoxField505)
        Me.Controls.Add(Me.PictureBoxField506)
        Me.Controls.Add(Me.PictureBoxField507)
        Me.Controls.Add(Me.PictureBoxField508)
        Me.Controls.Add(Me.PictureBoxField509)
        Me.Controls.Add(Me.PictureBoxField510)
        Me.Controls.Add(Me.PictureBoxField511)
        Me.Controls.Add(Me.PictureBoxField512)
        Me.Controls.Add(Me.PictureBoxField513)
        Me.Controls.Add(Me.PictureBoxField514)
        Me.Controls.Add(Me.PictureBoxField515)
        Me.Controls.Add(Me.PictureBoxField516)
        Me.Controls.Add(Me.PictureBoxField517)
    End Sub

End Class
