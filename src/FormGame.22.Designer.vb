Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'PictureBoxField1658
        '
        Me.PictureBoxField1658.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1658.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1658.TabIndex = 3498
        Me.PictureBoxField1658.TabStop = False
        '
        'PictureBoxField1659
        '
        Me.PictureBoxField1659.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1659.Location = New System.Drawing.Point(550, 80)
        Me.PictureBoxField1659.Name = "PictureBoxField1659"
        Me.PictureBoxField1659.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1659.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1659.TabIndex = 3499
        Me.PictureBoxField1659.TabStop = False
        '
        'PictureBoxField1660
        '
        Me.PictureBoxField1660.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1660.Location = New System.Drawing.Point(550, 90)
        Me.PictureBoxField1660.Name = "PictureBoxField1660"
        Me.PictureBoxField1660.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1660.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1660.TabIndex = 3500
        Me.PictureBoxField1660.TabStop = False
        '
        'PictureBoxField1661
        '
        Me.PictureBoxField1661.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1661.Location = New System.Drawing.Point(550, 100)
        Me.PictureBoxField1661.Name = "PictureBoxField1661"
        Me.PictureBoxField1661.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1661.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1661.TabIndex = 3501
        Me.PictureBoxField1661.TabStop = False
        '
        'PictureBoxField1662
        '
        Me.PictureBoxField1662.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1662.Location = New System.Drawing.Point(550, 110)
        Me.PictureBoxField1662.Name = "PictureBoxField1662"
        Me.PictureBoxField1662.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1662.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1662.TabIndex = 3502
        Me.PictureBoxField1662.TabStop = False
        '
        'PictureBoxField1663
        '
        Me.PictureBoxField1663.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1663.Location = New System.Drawing.Point(550, 120)
        Me.PictureBoxField1663.Name = "PictureBoxField1663"
        Me.PictureBoxField1663.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1663.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1663.TabIndex = 3503
        Me.PictureBoxField1663.TabStop = False
        '
        'PictureBoxField1664
        '
        Me.PictureBoxField1664.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1664.Location = New System.Drawing.Point(550, 130)
        Me.PictureBoxField1664.Name = "PictureBoxField1664"
        Me.PictureBoxField1664.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1664.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1664.TabIndex = 3504
        Me.PictureBoxField1664.TabStop = False
        '
        'PictureBoxField1665
        '
        Me.PictureBoxField1665.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1665.Location = New System.Drawing.Point(550, 140)
        Me.PictureBoxField1665.Name = "PictureBoxField1665"
        Me.PictureBoxField1665.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1665.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1665.TabIndex = 3505
        Me.PictureBoxField1665.TabStop = False
        '
        'PictureBoxField1666
        '
        Me.PictureBoxField1666.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1666.Location = New System.Drawing.Point(550, 150)
        Me.PictureBoxField1666.Name = "PictureBoxField1666"
        Me.PictureBoxField1666.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1666.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1666.TabIndex = 3506
        Me.PictureBoxField1666.TabStop = False
        '
        'PictureBoxField1667
        '
        Me.PictureBoxField1667.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1667.Location = New System.Drawing.Point(550, 160)
        Me.PictureBoxField1667.Name = "PictureBoxField1667"
        Me.PictureBoxField1667.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1667.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1667.TabIndex = 3507
        Me.PictureBoxField1667.TabStop = False
        '
        'PictureBoxField1668
        '
        Me.PictureBoxField1668.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1668.Location = New System.Drawing.Point(550, 170)
        Me.PictureBoxField1668.Name = "PictureBoxField1668"
        Me.PictureBoxField1668.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1668.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1668.TabIndex = 3508
        Me.PictureBoxField1668.TabStop = False
        '
        'PictureBoxField1669
        '
        Me.PictureBoxField1669.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1669.Location = New System.Drawing.Point(550, 180)
        Me.PictureBoxField1669.Name = "PictureBoxField1669"
        Me.PictureBoxField1669.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1669.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1669.TabIndex = 3509
        Me.PictureBoxField1669.TabStop = False
        '
        'PictureBoxField1670
        '
        Me.PictureBoxField1670.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1670.Location = New System.Drawing.Point(550, 190)
        Me.PictureBoxField1670.Name = "PictureBoxField1670"
        Me.PictureBoxField1670.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1670.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1670.TabIndex = 3510
        Me.PictureBoxField1670.TabStop = False
        '
        'PictureBoxField1671
        '
        Me.PictureBoxField1671.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1671.Location = New System.Drawing.Point(550, 200)
        Me.PictureBoxField1671.Name = "PictureBoxField1671"
        Me.PictureBoxField1671.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1671.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1671.TabIndex = 3511
        Me.PictureBoxField1671.TabStop = False
        '
        'PictureBoxField1672
        '
        Me.PictureBoxField1672.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1672.Location = New System.Drawing.Point(550, 210)
        Me.PictureBoxField1672.Name = "PictureBoxField1672"
        Me.PictureBoxField1672.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1672.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1672.TabIndex = 3512
        Me.PictureBoxField1672.TabStop = False
        '
        'PictureBoxField1673
        '
        Me.PictureBoxField1673.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1673.Location = New System.Drawing.Point(550, 220)
        Me.PictureBoxField1673.Name = "PictureBoxField1673"
        Me.PictureBoxField1673.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1673.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1673.TabIndex = 3513
        Me.PictureBoxField1673.TabStop = False
        '
        'PictureBoxField1674
        '
        Me.PictureBoxField1674.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1674.Location = New System.Drawing.Point(550, 230)
        Me.PictureBoxField1674.Name = "PictureBoxField1674"
        Me.PictureBoxField1674.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1674.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1674.TabIndex = 3514
        Me.PictureBoxField1674.TabStop = False
        '
        'PictureBoxField1675
        '
        Me.PictureBoxField1675.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1675.Location = New System.Drawing.Point(550, 240)
        Me.PictureBoxField1675.Name = "PictureBoxField1675"
        Me.PictureBoxField1675.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1675.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1675.TabIndex = 3515
        Me.PictureBoxField1675.TabStop = False
        '
        'PictureBoxField1676
        '
        Me.PictureBoxField1676.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1676.Location = New System.Drawing.Point(550, 250)
        Me.PictureBoxField1676.Name = "PictureBoxField1676"
        Me.PictureBoxField1676.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1676.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1676.TabIndex = 3516
        Me.PictureBoxField1676.TabStop = False
        '
        'PictureBoxField1677
        '
        Me.PictureBoxField1677.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1677.Location = New System.Drawing.Point(550, 260)
        Me.PictureBoxField1677.Name = "PictureBoxField1677"
        Me.PictureBoxField1677.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1677.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1677.TabIndex = 3517
        Me.PictureBoxField1677.TabStop = False
        '
        'PictureBoxField1678
        '
        Me.PictureBoxField1678.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1678.Location = New System.Drawing.Point(550, 270)
        Me.PictureBoxField1678.Name = "PictureBoxField1678"
        Me.PictureBoxField1678.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1678.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1678.TabIndex = 3518
        Me.PictureBoxField1678.TabStop = False
        '
        'PictureBoxField1679
        '
        Me.PictureBoxField1679.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1679.Location = New System.Drawing.Point(550, 280)
        Me.PictureBoxField1679.Name = "PictureBoxField1679"
        Me.PictureBoxField1679.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1679.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1679.TabIndex = 3519
        Me.PictureBoxField1679.TabStop = False
        '
        'PictureBoxField1680
        '
        Me.PictureBoxField1680.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1680.Location = New System.Drawing.Point(550, 290)
        Me.PictureBoxField1680.Name = "PictureBoxField1680"
        Me.PictureBoxField1680.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1680.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1680.TabIndex = 3520
        Me.PictureBoxField1680.TabStop = False
        '
        'PictureBoxField1681
        '
        Me.PictureBoxField1681.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1681.Location = New System.Drawing.Point(560, 0)
        Me.PictureBoxField1681.Name = "PictureBoxField1681"
        Me.PictureBoxField1681.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1681.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1681.TabIndex = 3521
        Me.PictureBoxField1681.TabStop = False
        '
        'PictureBoxField1682
        '
        Me.PictureBoxField1682.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1682.Location = New System.Drawing.Point(560, 10)
        Me.PictureBoxField1682.Name = "PictureBoxField1682"
        Me.PictureBoxField1682.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1682.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1682.TabIndex = 3522
        Me.PictureBoxField1682.TabStop = False
        '
        'PictureBoxField1683
        '
        Me.PictureBoxField1683.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1683.Location = New System.Drawing.Point(560, 20)
        Me.PictureBoxField1683.Name = "PictureBoxField1683"
        Me.PictureBoxField1683.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1683.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1683.TabIndex = 3523
        Me.PictureBoxField1683.TabStop = False
        '
        'PictureBoxField1684
        '
        Me.PictureBoxField1684.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1684.Location = New System.Drawing.Point(560, 30)
        Me.PictureBoxField1684.Name = "PictureBoxField1684"
        Me.PictureBoxField1684.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1684.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1684.TabIndex = 3524
        Me.PictureBoxField1684.TabStop = False
        '
        'PictureBoxField1685
        '
        Me.PictureBoxField1685.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1685.Location = New System.Drawing.Point(560, 40)
        Me.PictureBoxField1685.Name = "PictureBoxField1685"
        Me.PictureBoxField1685.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1685.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1685.TabIndex = 3525
        Me.PictureBoxField1685.TabStop = False
        '
        'PictureBoxField1686
        '
        Me.PictureBoxField1686.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1686.Location = New System.Drawing.Point(560, 50)
        Me.PictureBoxField1686.Name = "PictureBoxField1686"
        Me.PictureBoxField1686.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1686.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1686.TabIndex = 3526
        Me.PictureBoxField1686.TabStop = False
        '
        'PictureBoxField1687
        '
        Me.PictureBoxField1687.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1687.Location = New System.Drawing.Point(560, 60)
        Me.PictureBoxField1687.Name = "PictureBoxField1687"
        Me.PictureBoxField1687.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1687.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1687.TabIndex = 3527
        Me.PictureBoxField1687.TabStop = False
        '
        'PictureBoxField1688
        '
        Me.PictureBoxField1688.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1688.Location = New System.Drawing.Point(560, 70)
        Me.PictureBoxField1688.Name = "PictureBoxField1688"
        Me.PictureBoxField1688.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1688.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1688.TabIndex = 3528
        Me.PictureBoxField1688.TabStop = False
        '
        'PictureBoxField1689
        '
        Me.PictureBoxField1689.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1689.Location = New System.Drawing.Point(560, 80)
        Me.PictureBoxField1689.Name = "PictureBoxField1689"
        Me.PictureBoxField1689.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1689.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1689.TabIndex = 3529
        Me.PictureBoxField1689.TabStop = False
        '
        'PictureBoxField1690
        '
        Me.PictureBoxField1690.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1690.Location = New System.Drawing.Point(560, 90)
        Me.PictureBoxField1690.Name = "PictureBoxField1690"
        Me.PictureBoxField1690.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1690.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1690.TabIndex = 3530
        Me.PictureBoxField1690.TabStop = False
        '
        'PictureBoxField1691
        '
        Me.PictureBoxField1691.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1691.Location = New System.Drawing.Point(560, 100)
        Me.PictureBoxField1691.Name = "PictureBoxField1691"
        Me.PictureBoxField1691.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1691.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1691.TabIndex = 3531
        Me.PictureBoxField1691.TabStop = False
        '
        'PictureBoxField1692
        '
        Me.PictureBoxField1692.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1692.Location = New System.Drawing.Point(560, 110)
        Me.PictureBoxField1692.Name = "PictureBoxField1692"
        Me.PictureBoxField1692.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1692.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1692.TabIndex = 3532
        Me.PictureBoxField1692.TabStop = False
        '
        'PictureBoxField1693
        '
        Me.PictureBoxField1693.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1693.Location = New System.Drawing.Point(560, 120)
        Me.PictureBoxField1693.Name = "PictureBoxField1693"
        Me.PictureBoxField1693.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1693.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1693.TabIndex = 3533
        Me.PictureBoxField1693.TabStop = False
        '
        'PictureBoxField1694
        '
        Me.PictureBoxField1694.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1694.Location = New System.Drawing.Point(560, 130)
        Me.PictureBoxField1694.Name = "PictureBoxField1694"
        Me.PictureBoxField1694.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1694.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1694.TabIndex = 3534
        Me.PictureBoxField1694.TabStop = False
        '
        'PictureBoxField1695
        '
        Me.PictureBoxField1695.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1695.Location = New System.Drawing.Point(560, 140)
        Me.PictureBoxField1695.Name = "PictureBoxField1695"
        Me.PictureBoxField1695.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1695.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1695.TabIndex = 3535
        Me.PictureBoxField1695.TabStop = False
        '
        'PictureBoxField1696
        '
        Me.PictureBoxField1696.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1696.Location = New System.Drawing.Point(560, 150)
        Me.PictureBoxField1696.Name = "PictureBoxField1696"
        Me.PictureBoxField1696.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1696.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1696.TabIndex = 3536
        Me.PictureBoxField1696.TabStop = False
        '
        'PictureBoxField1697
        '
        Me.PictureBoxField1697.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1697.Location = New System.Drawing.Point(560, 160)
        Me.PictureBoxField1697.Name = "PictureBoxField1697"
        Me.PictureBoxField1697.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1697.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1697.TabIndex = 3537
        Me.PictureBoxField1697.TabStop = False
        '
        'PictureBoxField1698
        '
        Me.PictureBoxField1698.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1698.Location = New System.Drawing.Point(560, 170)
        Me.PictureBoxField1698.Name = "PictureBoxField1698"
        Me.PictureBoxField1698.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1698.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1698.TabIndex = 3538
        Me.PictureBoxField1698.TabStop = False
        '
        'PictureBoxField1699
        '
        Me.PictureBoxField1699.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1699.Location = New System.Drawing.Point(560, 180)
        Me.PictureBoxField1699.Name = "PictureBoxField1699"
        Me.PictureBoxField1699.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1699.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1699.TabIndex = 3539
        Me.PictureBoxField1699.TabStop = False
        '
        'PictureBoxField1700
        '
        Me.PictureBoxField1700.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1700.Location = New System.Drawing.Point(560, 190)
        Me.PictureBoxField1700.Name = "PictureBoxField1700"
        Me.PictureBoxField1700.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1700.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1700.TabIndex = 3540
        Me.PictureBoxField1700.TabStop = False
        '
        'PictureBoxField1701
        '
        Me.PictureBoxField1701.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1701.Location = New System.Drawing.Point(560, 200)
        Me.PictureBoxField1701.Name = "PictureBoxField1701"
        Me.PictureBoxField1701.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1701.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1701.TabIndex = 3541
        Me.PictureBoxField1701.TabStop = False
        '
        'PictureBoxField1702
        '
        Me.PictureBoxField1702.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1702.Location = New System.Drawing.Point(560, 210)
        Me.PictureBoxField1702.Name = "PictureBoxField1702"
        Me.PictureBoxField1702.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1702.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1702.TabIndex = 3542
        Me.PictureBoxField1702.TabStop = False
        '
        'PictureBoxField1703
        '
        Me.PictureBoxField1703.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1703.Location = New System.Drawing.Point(560, 220)
        Me.PictureBoxField1703.Name = "PictureBoxField1703"
        Me.PictureBoxField1703.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1703.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1703.TabIndex = 3543
        Me.PictureBoxField1703.TabStop = False
        '
        'PictureBoxField1704
        '
        Me.PictureBoxField1704.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1704.Location = New System.Drawing.Point(560, 230)
        Me.PictureBoxField1704.Name = "PictureBoxField1704"
        Me.PictureBoxField1704.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1704.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1704.TabIndex = 3544
        Me.PictureBoxField1704.TabStop = False
        '
        'PictureBoxField1705
        '
        Me.PictureBoxField1705.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1705.Location = New System.Drawing.Point(560, 240)
        Me.PictureBoxField1705.Name = "PictureBoxField1705"
        Me.PictureBoxField1705.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1705.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1705.TabIndex = 3545
        Me.PictureBoxField1705.TabStop = False
        '
        'PictureBoxField1706
        '
        Me.PictureBoxField1706.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1706.Location = New System.Drawing.Point(560, 250)
        Me.PictureBoxField1706.Name = "PictureBoxField1706"
        Me.PictureBoxField1706.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1706.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1706.TabIndex = 3546
        Me.PictureBoxField1706.TabStop = False
        '
        'PictureBoxField1707
        '
        Me.PictureBoxField1707.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1707.Location = New System.Drawing.Point(560, 260)
        Me.PictureBoxField1707.Name = "PictureBoxField1707"
        Me.PictureBoxField1707.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1707.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1707.TabIndex = 3547
        Me.PictureBoxField1707.TabStop = False
        '
        'PictureBoxField1708
        '
        Me.PictureBoxField1708.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1708.Location = New System.Drawing.Point(560, 270)
        Me.PictureBoxField1708.Name = "PictureBoxField1708"
        Me.PictureBoxField1708.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1708.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1708.TabIndex = 3548
        Me.PictureBoxField1708.TabStop = False
        '
        'PictureBoxField1709
        '
        Me.PictureBoxField1709.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1709.Location = New System.Drawing.Point(560, 280)
        Me.PictureBoxField1709.Name = "PictureBoxField1709"
        Me.PictureBoxField1709.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1709.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1709.TabIndex = 3549
        Me.PictureBoxField1709.TabStop = False
        '
        'PictureBoxField1710
        '
        Me.PictureBoxField1710.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1710.Location = New System.Drawing.Point(560, 290)
        Me.PictureBoxField1710.Name = "PictureBoxField1710"
        Me.PictureBoxField1710.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1710.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1710.TabIndex = 3550
        Me.PictureBoxField1710.TabStop = False
        '
        'PictureBoxField1711
        '
        Me.PictureBoxField1711.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1711.Location = New System.Drawing.Point(570, 0)
        Me.PictureBoxField1711.Name = "PictureBoxField1711"
        Me.PictureBoxField1711.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1711.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1711.TabIndex = 3551
        Me.PictureBoxField1711.TabStop = False
        '
        'PictureBoxField1712
        '
        Me.PictureBoxField1712.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1712.Location = New System.Drawing.Point(570, 10)
        Me.PictureBoxField1712.Name = "PictureBoxField1712"
        Me.PictureBoxField1712.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1712.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1712.TabIndex = 3552
        Me.PictureBoxField1712.TabStop = False
        '
        'PictureBoxField1713
        '
        Me.PictureBoxField1713.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1713.Location = New System.Drawing.Point(570, 20)
        Me.PictureBoxField1713.Name = "PictureBoxField1713"
        Me.PictureBoxField1713.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1713.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1713.TabIndex = 3553
        Me.PictureBoxField1713.TabStop = False
        '
        'PictureBoxField1714
        '
        Me.PictureBoxField1714.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1714.Location = New System.Drawing.Point(570, 30)
        Me.PictureBoxField1714.Name = "PictureBoxField1714"
        Me.PictureBoxField1714.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1714.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1714.TabIndex = 3554
        Me.PictureBoxField1714.TabStop = False
        '
        'PictureBoxField1715
        '
        Me.PictureBoxField1715.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1715.Location = New System.Drawing.Point(570, 40)
        Me.PictureBoxField1715.Name = "PictureBoxField1715"
        Me.PictureBoxField1715.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1715.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1715.TabIndex = 3555
        Me.PictureBoxField1715.TabStop = False
        '
        'PictureBoxField1716
        '
        Me.PictureBoxField1716.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1716.Location = New System.Drawing.Point(570, 50)
        Me.PictureBoxField1716.Name = "PictureBoxField1716"
        Me.PictureBoxField1716.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1716.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1716.TabIndex = 3556
        Me.PictureBoxField1716.TabStop = False
        '
        'PictureBoxField1717
        '
        Me.PictureBoxField1717.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1717.Location = New System.Drawing.Point(570, 60)
        Me.PictureBoxField1717.Name = "PictureBoxField1717"
        Me.PictureBoxField1717.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1717.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1717.TabIndex = 3557
        Me.PictureBoxField1717.TabStop = False
        '
        'PictureBoxField1718
        '
        Me.PictureBoxField1718.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1718.Location = New System.Drawing.Point(570, 70)
        Me.PictureBoxField1718.Name = "PictureBoxField1718"
        Me.PictureBoxField1718.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1718.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1718.TabIndex = 3558
        Me.PictureBoxField1718.TabStop = False
        '
        'PictureBoxField1719
        '
        Me.PictureBoxField1719.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1719.Location = New System.Drawing.Point(570, 80)
        Me.PictureBoxField1719.Name = "PictureBoxField1719"
        Me.PictureBoxField1719.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1719.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1719.TabIndex = 3559
        Me.PictureBoxField1719.TabStop = False
        '
        'PictureBoxField1720
        '
        Me.PictureBoxField1720.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1720.Location = New System.Drawing.Point(570, 90)
        Me.PictureBoxField1720.Name = "PictureBoxField1720"
        Me.PictureBoxField1720.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1720.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1720.TabIndex = 3560
        Me.PictureBoxField1720.TabStop = False
        '
        'PictureBoxField1721
        '
        Me.PictureBoxField1721.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1721.Location = New System.Drawing.Point(570, 100)
        Me.PictureBoxField1721.Name = "PictureBoxField1721"
        Me.PictureBoxField1721.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1721.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1721.TabIndex = 3561
        Me.PictureBoxField1721.TabStop = False
        '
        'PictureBoxField1722
        '
        Me.PictureBoxField1722.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1722.Location = New System.Drawing.Point(570, 110)
        Me.PictureBoxField1722.Name = "PictureBoxField1722"
        Me.PictureBoxField1722.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1722.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1722.TabIndex = 3562
        Me.PictureBoxField1722.TabStop = False
        '
        'PictureBoxField1723
        '
        Me.PictureBoxField1723.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1723.Location = New System.Drawing.Point(570, 120)
        Me.PictureBoxField1723.Name = "PictureBoxField1723"
        Me.PictureBoxField1723.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1723.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1723.TabIndex = 3563
        Me.PictureBoxField1723.TabStop = False
        '
        'PictureBoxField1724
        '
        Me.PictureBoxField1724.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1724.Location = New System.Drawing.Point(570, 130)
        Me.PictureBoxField1724.Name = "PictureBoxField1724"
        Me.PictureBoxField1724.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1724.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1724.TabIndex = 3564
        Me.PictureBoxField1724.TabStop = False
        '
        'PictureBoxField1725
        '
        Me.PictureBoxField1725.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1725.Location = New System.Drawing.Point(570, 140)
        Me.PictureBoxField1725.Name = "PictureBoxField1725"
        Me.PictureBoxField1725.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1725.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1725.TabIndex = 3565
        Me.PictureBoxField1725.TabStop = False
        '
        'PictureBoxField1726
        '
        Me.PictureBoxField1726.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1726.Location = New System.Drawing.Point(570, 150)
        Me.PictureBoxField1726.Name = "PictureBoxField1726"
        Me.PictureBoxField1726.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1726.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1726.TabIndex = 3566
        Me.PictureBoxField1726.TabStop = False
        '
        'PictureBoxField1727
        '
        Me.PictureBoxField1727.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1727.Location = New System.Drawing.Point(570, 160)
        Me.PictureBoxField1727.Name = "PictureBoxField1727"
        Me.PictureBoxField1727.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1727.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1727.TabIndex = 3567
        Me.PictureBoxField1727.TabStop = False
        '
        'PictureBoxField1728
        '
        Me.PictureBoxField1728.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1728.Location = New System.Drawing.Point(570, 170)
        Me.PictureBoxField1728.Name = "PictureBoxField1728"
        Me.PictureBoxField1728.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1728.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1728.TabIndex = 3568
        Me.PictureBoxField1728.TabStop = False
        '
        'PictureBoxField1729
        '
        Me.PictureBoxField1729.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1729.Location = New System.Drawing.Point(570, 180)
        Me.PictureBoxField1729.Name = "PictureBoxField1729"
        Me.PictureBoxField1729.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1729.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1729.TabIndex = 3569
        Me.PictureBoxField1729.TabStop = False
        '
        'PictureBoxField1730
        '
        Me.PictureBoxField1730.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1730.Location = New System.Drawing.Point(570, 190)
        Me.PictureBoxField1730.Name = "PictureBoxField1730"
        Me.PictureBoxField1730.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1730.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1730.TabIndex = 3570
        Me.PictureBoxField1730.TabStop = False
        '
        'PictureBoxField1731
        '
        Me.PictureBoxField1731.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1731.Location = New System.Drawing.Point(570, 200)
        Me.PictureBoxField1731.Name = "PictureBoxField1731"
        Me.PictureBoxField1731.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1731.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1731.TabIndex = 3571
        Me.PictureBoxField1731.TabStop = False
        '
        'PictureBoxField1732
        '
        Me.PictureBoxField1732.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1732.Location = New System.Drawing.Point(570, 210)
        Me.PictureBoxField1732.Name = "PictureBoxField1732"
        Me.PictureBoxField1732.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1732.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1732.TabIndex = 3572
        Me.PictureBoxField1732.TabStop = False
        '
        'PictureBoxField1733
        '
        Me.PictureBoxField1733.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1733.Location = New System.Drawing.Point(570, 220)
        Me.PictureBoxField1733.Name = "PictureBoxField1733"
        Me.PictureBoxField1733.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1733.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1733.TabIndex = 3573
        Me.PictureBoxField1733.TabStop = False
        '
        'PictureBoxField1734
        '
        Me.PictureBoxField1734.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1734.Location = New System.Drawing.Point(570, 230)
        Me.PictureBoxField1734.Name = "PictureBoxField1734"
        Me.PictureBoxField1734.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1734.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1734.TabIndex = 3574
        Me.PictureBoxField1734.TabStop = False
        '
        'PictureBoxField1735
        '
        Me.PictureBoxField1735.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1735.Location = New System.Drawing.Point(570, 240)
        Me.PictureBoxField1735.Name = "PictureBoxField1735"
        Me.PictureBoxField1735.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1735.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1735.TabIndex = 3575
        Me.PictureBoxField1735.TabStop = False
        '
        'PictureBoxField1736
        '
        Me.PictureBoxField1736.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1736.Location = New System.Drawing.Point(570, 250)
        Me.PictureBoxField1736.Name = "PictureBoxField1736"
        Me.PictureBoxField1736.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1736.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1736.TabIndex = 3576
        Me.PictureBoxField1736.TabStop = False
        '
        'PictureBoxField1737
        '
        Me.PictureBoxField1737.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1737.Location = New System.Drawing.Point(570, 260)
        Me.PictureBoxField1737.Name = "PictureBoxField1737"
        Me.PictureBoxField1737.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1737.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1737.TabIndex = 3577
        Me.PictureBoxField1737.TabStop = False
        '
        'PictureBoxField1738
        '
        Me.PictureBoxField1738.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1738.Location = New System.Drawing.Point(570, 270)
        Me.PictureBoxField1738.Name = "PictureBoxField1738"
        Me.PictureBoxField1738.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1738.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1738.TabIndex = 3578
        Me.PictureBoxField1738.TabStop = False
        '
        'PictureBoxField1739
        '
        Me.PictureBoxField1739.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1739.Location = New System.Drawing.Point(570, 280)
        Me.PictureBoxField1739.Name = "PictureBoxField1739"
        Me.PictureBoxField1739.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1739.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1739.TabIndex = 3579
        Me.PictureBoxField1739.TabStop = False
        '
        'PictureBoxField1740
        '
        Me.PictureBoxField1740.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1740.Location = New System.Drawing.Point(570, 290)
        Me.PictureBoxField1740.Name = "PictureBoxField1740"
        Me.PictureBoxField1740.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1740.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1740.TabIndex = 3580
        Me.PictureBoxField1740.TabStop = False
        '
        'PictureBoxField1741
        '
        Me.PictureBoxField1741.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1741.Location = New System.Drawing.Point(580, 0)
        Me.PictureBoxField1741.Name = "PictureBoxField1741"
        Me.PictureBoxField1741.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1741.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1741.TabIndex = 3581
        Me.PictureBoxField1741.TabStop = False
        '
        'PictureBoxField1742
        '
        Me.PictureBoxField1742.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1742.Location = New System.Drawing.Point(580, 10)
        Me.PictureBoxField1742.Name = "PictureBoxField1742"
        Me.PictureBoxField1742.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1742.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1742.TabIndex = 3582
        Me.PictureBoxField1742.TabStop = False
        '
        'PictureBoxField1743
        '
        Me.PictureBoxField1743.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1743.Location = New System.Drawing.Point(580, 20)
        Me.PictureBoxField1743.Name = "PictureBoxField1743"
        Me.PictureBoxField1743.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1743.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1743.TabIndex = 3583
        Me.PictureBoxField1743.TabStop = False
        '
        'PictureBoxField1744
        '
        Me.PictureBoxField1744.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1744.Location = New System.Drawing.Point(580, 30)
        Me.PictureBoxField1744.Name = "PictureBoxField1744"
        Me.PictureBoxField1744.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1744.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1744.TabIndex = 3584
        Me.PictureBoxField1744.TabStop = False
        '
        'PictureBoxField1745
        '
        Me.PictureBoxField1745.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1745.Location = New System.Drawing.Point(580, 40)
        Me.PictureBoxField1745.Name = "PictureBoxField1745"
        Me.PictureBoxField1745.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1745.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1745.TabIndex = 3585
        Me.PictureBoxField1745.TabStop = False
        '
        'PictureBoxField1746
        '
        Me.PictureBoxField1746.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1746.Location = New System.Drawing.Point(580, 50)
        Me.PictureBoxField1746.Name = "PictureBoxField1746"
        Me.PictureBoxField1746.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1746.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1746.TabIndex = 3586
        Me.PictureBoxField1746.TabStop = False
        '
        'PictureBoxField1747
        '
        Me.PictureBoxField1747.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1747.Location = New System.Drawing.Point(580, 60)
        Me.PictureBoxField1747.Name = "PictureBoxField1747"
        Me.PictureBoxField1747.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1747.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1747.TabIndex = 3587
        Me.PictureBoxField1747.TabStop = False
        '
        'PictureBoxField1748
        '
        Me.PictureBoxField1748.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1748.Location = New System.Drawing.Point(580, 70)
        Me.PictureBoxField1748.Name = "PictureBoxField1748"
        Me.PictureBoxField1748.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1748.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1748.TabIndex = 3588
        Me.PictureBoxField1748.TabStop = False
        '
        'PictureBoxField1749
        '
        Me.PictureBoxField1749.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1749.Location = New System.Drawing.Point(580, 80)
        Me.PictureBoxField1749.Name = "PictureBoxField1749"
        Me.PictureBoxField1749.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1749.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1749.TabIndex = 3589
        Me.PictureBoxField1749.TabStop = False
        '
        'PictureBoxField1750
        '
        Me.PictureBoxField1750.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1750.Location = New System.Drawing.Point(580, 90)
        Me.PictureBoxField1750.Name = "PictureBoxField1750"
        Me.PictureBoxField1750.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1750.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1750.TabIndex = 3590
        Me.PictureBoxField1750.TabStop = False
        '
        'PictureBoxField1751
        '
        Me.PictureBoxField1751.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1751.Location = New System.Drawing.Point(580, 100)
        Me.PictureBoxField1751.Name = "PictureBoxField1751"
        Me.PictureBoxField1751.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1751.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1751.TabIndex = 3591
        Me.PictureBoxField1751.TabStop = False
        '
        'PictureBoxField1752
        '
        Me.PictureBoxField1752.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1752.Location = New System.Drawing.Point(580, 110)
        Me.PictureBoxField1752.Name = "PictureBoxField1752"
        Me.PictureBoxField1752.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1752.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1752.TabIndex = 3592
        Me.PictureBoxField1752.TabStop = False
        '
        'PictureBoxField1753
        '
        Me.PictureBoxField1753.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1753.Location = New System.Drawing.Point(580, 120)
        Me.PictureBoxField1753.Name = "PictureBoxField1753"
        Me.PictureBoxField1753.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1753.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1753.TabIndex = 3593
        Me.PictureBoxField1753.TabStop = False
        '
        'PictureBoxField1754
        '
        Me.PictureBoxField1754.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1754.Location = New System.Drawing.Point(580, 130)
        Me.PictureBoxField1754.Name = "PictureBoxField1754"
        Me.PictureBoxField1754.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1754.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1754.TabIndex = 3594
        Me.PictureBoxField1754.TabStop = False
        '
        'PictureBoxField1755
        '
        Me.PictureBoxField1755.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1755.Location = New System.Drawing.Point(580, 140)
        Me.PictureBoxField1755.Name = "PictureBoxField1755"
        Me.PictureBoxField1755.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1755.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1755.TabIndex = 3595
        Me.PictureBoxField1755.TabStop = False
        '
        'PictureBoxField1756
        '
        Me.PictureBoxField1756.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1756.Location = New System.Drawing.Point(580, 150)
        Me.PictureBoxField1756.Name = "PictureBoxField1756"
        Me.PictureBoxField1756.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1756.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1756.TabIndex = 3596
        Me.PictureBoxField1756.TabStop = False
        '
        'PictureBoxField1757
        '
        Me.PictureBoxField1757.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1757.Location = New System.Drawing.Point(580, 160)
        Me.PictureBoxField1757.Name = "PictureBoxField1757"
        Me.PictureBoxField1757.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1757.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1757.TabIndex = 3597
        Me.PictureBoxField1757.TabStop = False
        '
        'PictureBoxField1758
        '
        Me.PictureBoxField1758.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1758.Location = New System.Drawing.Point(580, 170)
        Me.PictureBoxField1758.Name = "PictureBoxField1758"
        Me.PictureBoxField1758.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1758.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1758.TabIndex = 3598
        Me.PictureBoxField1758.TabStop = False
        '
        'PictureBoxField1759
        '
        Me.PictureBoxField1759.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1759.Location = New System.Drawing.Point(580, 180)
        Me.PictureBoxField1759.Name = "PictureBoxField1759"
        Me.PictureBoxField1759.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1759.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1759.TabIndex = 3599
        Me.PictureBoxField1759.TabStop = False
        '
        'PictureBoxField1760
        '
        Me.PictureBoxField1760.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1760.Location = New System.Drawing.Point(580, 190)
        Me.PictureBoxField1760.Name = "PictureBoxField1760"
        Me.PictureBoxField1760.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1760.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1760.TabIndex = 3600
        Me.PictureBoxField1760.TabStop = False
        '
        'PictureBoxField1761
        '
        Me.PictureBoxField1761.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1761.Location = New System.Drawing.Point(580, 200)
        Me.PictureBoxField1761.Name = "PictureBoxField1761"
        Me.PictureBoxField1761.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1761.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1761.TabIndex = 3601
        Me.PictureBoxField1761.TabStop = False
        '
        'PictureBoxField1762
        '
        Me.PictureBoxField1762.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1762.Location = New System.Drawing.Point(580, 210)
        Me.PictureBoxField1762.Name = "PictureBoxField1762"
        Me.PictureBoxField1762.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1762.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1762.TabIndex = 3602
        Me.PictureBoxField1762.TabStop = False
        '
        'PictureBoxField1763
        '
        Me.PictureBoxField1763.Cursor = System.Windows.Forms.Cursors.Cross
    End Sub

End Class
