Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'PictureBoxField1553
        '
        Me.PictureBoxField1553.TabIndex = 3393
        Me.PictureBoxField1553.TabStop = False
        '
        'PictureBoxField1554
        '
        Me.PictureBoxField1554.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1554.Location = New System.Drawing.Point(510, 230)
        Me.PictureBoxField1554.Name = "PictureBoxField1554"
        Me.PictureBoxField1554.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1554.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1554.TabIndex = 3394
        Me.PictureBoxField1554.TabStop = False
        '
        'PictureBoxField1555
        '
        Me.PictureBoxField1555.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1555.Location = New System.Drawing.Point(510, 240)
        Me.PictureBoxField1555.Name = "PictureBoxField1555"
        Me.PictureBoxField1555.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1555.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1555.TabIndex = 3395
        Me.PictureBoxField1555.TabStop = False
        '
        'PictureBoxField1556
        '
        Me.PictureBoxField1556.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1556.Location = New System.Drawing.Point(510, 250)
        Me.PictureBoxField1556.Name = "PictureBoxField1556"
        Me.PictureBoxField1556.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1556.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1556.TabIndex = 3396
        Me.PictureBoxField1556.TabStop = False
        '
        'PictureBoxField1557
        '
        Me.PictureBoxField1557.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1557.Location = New System.Drawing.Point(510, 260)
        Me.PictureBoxField1557.Name = "PictureBoxField1557"
        Me.PictureBoxField1557.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1557.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1557.TabIndex = 3397
        Me.PictureBoxField1557.TabStop = False
        '
        'PictureBoxField1558
        '
        Me.PictureBoxField1558.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1558.Location = New System.Drawing.Point(510, 270)
        Me.PictureBoxField1558.Name = "PictureBoxField1558"
        Me.PictureBoxField1558.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1558.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1558.TabIndex = 3398
        Me.PictureBoxField1558.TabStop = False
        '
        'PictureBoxField1559
        '
        Me.PictureBoxField1559.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1559.Location = New System.Drawing.Point(510, 280)
        Me.PictureBoxField1559.Name = "PictureBoxField1559"
        Me.PictureBoxField1559.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1559.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1559.TabIndex = 3399
        Me.PictureBoxField1559.TabStop = False
        '
        'PictureBoxField1560
        '
        Me.PictureBoxField1560.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1560.Location = New System.Drawing.Point(510, 290)
        Me.PictureBoxField1560.Name = "PictureBoxField1560"
        Me.PictureBoxField1560.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1560.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1560.TabIndex = 3400
        Me.PictureBoxField1560.TabStop = False
        '
        'PictureBoxField1561
        '
        Me.PictureBoxField1561.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1561.Location = New System.Drawing.Point(520, 0)
        Me.PictureBoxField1561.Name = "PictureBoxField1561"
        Me.PictureBoxField1561.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1561.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1561.TabIndex = 3401
        Me.PictureBoxField1561.TabStop = False
        '
        'PictureBoxField1562
        '
        Me.PictureBoxField1562.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1562.Location = New System.Drawing.Point(520, 10)
        Me.PictureBoxField1562.Name = "PictureBoxField1562"
        Me.PictureBoxField1562.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1562.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1562.TabIndex = 3402
        Me.PictureBoxField1562.TabStop = False
        '
        'PictureBoxField1563
        '
        Me.PictureBoxField1563.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1563.Location = New System.Drawing.Point(520, 20)
        Me.PictureBoxField1563.Name = "PictureBoxField1563"
        Me.PictureBoxField1563.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1563.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1563.TabIndex = 3403
        Me.PictureBoxField1563.TabStop = False
        '
        'PictureBoxField1564
        '
        Me.PictureBoxField1564.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1564.Location = New System.Drawing.Point(520, 30)
        Me.PictureBoxField1564.Name = "PictureBoxField1564"
        Me.PictureBoxField1564.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1564.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1564.TabIndex = 3404
        Me.PictureBoxField1564.TabStop = False
        '
        'PictureBoxField1565
        '
        Me.PictureBoxField1565.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1565.Location = New System.Drawing.Point(520, 40)
        Me.PictureBoxField1565.Name = "PictureBoxField1565"
        Me.PictureBoxField1565.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1565.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1565.TabIndex = 3405
        Me.PictureBoxField1565.TabStop = False
        '
        'PictureBoxField1566
        '
        Me.PictureBoxField1566.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1566.Location = New System.Drawing.Point(520, 50)
        Me.PictureBoxField1566.Name = "PictureBoxField1566"
        Me.PictureBoxField1566.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1566.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1566.TabIndex = 3406
        Me.PictureBoxField1566.TabStop = False
        '
        'PictureBoxField1567
        '
        Me.PictureBoxField1567.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1567.Location = New System.Drawing.Point(520, 60)
        Me.PictureBoxField1567.Name = "PictureBoxField1567"
        Me.PictureBoxField1567.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1567.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1567.TabIndex = 3407
        Me.PictureBoxField1567.TabStop = False
        '
        'PictureBoxField1568
        '
        Me.PictureBoxField1568.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1568.Location = New System.Drawing.Point(520, 70)
        Me.PictureBoxField1568.Name = "PictureBoxField1568"
        Me.PictureBoxField1568.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1568.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1568.TabIndex = 3408
        Me.PictureBoxField1568.TabStop = False
        '
        'PictureBoxField1569
        '
        Me.PictureBoxField1569.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1569.Location = New System.Drawing.Point(520, 80)
        Me.PictureBoxField1569.Name = "PictureBoxField1569"
        Me.PictureBoxField1569.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1569.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1569.TabIndex = 3409
        Me.PictureBoxField1569.TabStop = False
        '
        'PictureBoxField1570
        '
        Me.PictureBoxField1570.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1570.Location = New System.Drawing.Point(520, 90)
        Me.PictureBoxField1570.Name = "PictureBoxField1570"
        Me.PictureBoxField1570.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1570.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1570.TabIndex = 3410
        Me.PictureBoxField1570.TabStop = False
        '
        'PictureBoxField1571
        '
        Me.PictureBoxField1571.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1571.Location = New System.Drawing.Point(520, 100)
        Me.PictureBoxField1571.Name = "PictureBoxField1571"
        Me.PictureBoxField1571.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1571.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1571.TabIndex = 3411
        Me.PictureBoxField1571.TabStop = False
        '
        'PictureBoxField1572
        '
        Me.PictureBoxField1572.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1572.Location = New System.Drawing.Point(520, 110)
        Me.PictureBoxField1572.Name = "PictureBoxField1572"
        Me.PictureBoxField1572.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1572.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1572.TabIndex = 3412
        Me.PictureBoxField1572.TabStop = False
        '
        'PictureBoxField1573
        '
        Me.PictureBoxField1573.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1573.Location = New System.Drawing.Point(520, 120)
        Me.PictureBoxField1573.Name = "PictureBoxField1573"
        Me.PictureBoxField1573.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1573.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1573.TabIndex = 3413
        Me.PictureBoxField1573.TabStop = False
        '
        'PictureBoxField1574
        '
        Me.PictureBoxField1574.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1574.Location = New System.Drawing.Point(520, 130)
        Me.PictureBoxField1574.Name = "PictureBoxField1574"
        Me.PictureBoxField1574.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1574.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1574.TabIndex = 3414
        Me.PictureBoxField1574.TabStop = False
        '
        'PictureBoxField1575
        '
        Me.PictureBoxField1575.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1575.Location = New System.Drawing.Point(520, 140)
        Me.PictureBoxField1575.Name = "PictureBoxField1575"
        Me.PictureBoxField1575.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1575.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1575.TabIndex = 3415
        Me.PictureBoxField1575.TabStop = False
        '
        'PictureBoxField1576
        '
        Me.PictureBoxField1576.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1576.Location = New System.Drawing.Point(520, 150)
        Me.PictureBoxField1576.Name = "PictureBoxField1576"
        Me.PictureBoxField1576.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1576.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1576.TabIndex = 3416
        Me.PictureBoxField1576.TabStop = False
        '
        'PictureBoxField1577
        '
        Me.PictureBoxField1577.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1577.Location = New System.Drawing.Point(520, 160)
        Me.PictureBoxField1577.Name = "PictureBoxField1577"
        Me.PictureBoxField1577.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1577.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1577.TabIndex = 3417
        Me.PictureBoxField1577.TabStop = False
        '
        'PictureBoxField1578
        '
        Me.PictureBoxField1578.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1578.Location = New System.Drawing.Point(520, 170)
        Me.PictureBoxField1578.Name = "PictureBoxField1578"
        Me.PictureBoxField1578.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1578.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1578.TabIndex = 3418
        Me.PictureBoxField1578.TabStop = False
        '
        'PictureBoxField1579
        '
        Me.PictureBoxField1579.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1579.Location = New System.Drawing.Point(520, 180)
        Me.PictureBoxField1579.Name = "PictureBoxField1579"
        Me.PictureBoxField1579.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1579.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1579.TabIndex = 3419
        Me.PictureBoxField1579.TabStop = False
        '
        'PictureBoxField1580
        '
        Me.PictureBoxField1580.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1580.Location = New System.Drawing.Point(520, 190)
        Me.PictureBoxField1580.Name = "PictureBoxField1580"
        Me.PictureBoxField1580.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1580.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1580.TabIndex = 3420
        Me.PictureBoxField1580.TabStop = False
        '
        'PictureBoxField1581
        '
        Me.PictureBoxField1581.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1581.Location = New System.Drawing.Point(520, 200)
        Me.PictureBoxField1581.Name = "PictureBoxField1581"
        Me.PictureBoxField1581.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1581.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1581.TabIndex = 3421
        Me.PictureBoxField1581.TabStop = False
        '
        'PictureBoxField1582
        '
        Me.PictureBoxField1582.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1582.Location = New System.Drawing.Point(520, 210)
        Me.PictureBoxField1582.Name = "PictureBoxField1582"
        Me.PictureBoxField1582.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1582.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1582.TabIndex = 3422
        Me.PictureBoxField1582.TabStop = False
        '
        'PictureBoxField1583
        '
        Me.PictureBoxField1583.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1583.Location = New System.Drawing.Point(520, 220)
        Me.PictureBoxField1583.Name = "PictureBoxField1583"
        Me.PictureBoxField1583.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1583.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1583.TabIndex = 3423
        Me.PictureBoxField1583.TabStop = False
        '
        'PictureBoxField1584
        '
        Me.PictureBoxField1584.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1584.Location = New System.Drawing.Point(520, 230)
        Me.PictureBoxField1584.Name = "PictureBoxField1584"
        Me.PictureBoxField1584.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1584.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1584.TabIndex = 3424
        Me.PictureBoxField1584.TabStop = False
        '
        'PictureBoxField1585
        '
        Me.PictureBoxField1585.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1585.Location = New System.Drawing.Point(520, 240)
        Me.PictureBoxField1585.Name = "PictureBoxField1585"
        Me.PictureBoxField1585.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1585.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1585.TabIndex = 3425
        Me.PictureBoxField1585.TabStop = False
        '
        'PictureBoxField1586
        '
        Me.PictureBoxField1586.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1586.Location = New System.Drawing.Point(520, 250)
        Me.PictureBoxField1586.Name = "PictureBoxField1586"
        Me.PictureBoxField1586.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1586.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1586.TabIndex = 3426
        Me.PictureBoxField1586.TabStop = False
        '
        'PictureBoxField1587
        '
        Me.PictureBoxField1587.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1587.Location = New System.Drawing.Point(520, 260)
        Me.PictureBoxField1587.Name = "PictureBoxField1587"
        Me.PictureBoxField1587.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1587.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1587.TabIndex = 3427
        Me.PictureBoxField1587.TabStop = False
        '
        'PictureBoxField1588
        '
        Me.PictureBoxField1588.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1588.Location = New System.Drawing.Point(520, 270)
        Me.PictureBoxField1588.Name = "PictureBoxField1588"
        Me.PictureBoxField1588.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1588.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1588.TabIndex = 3428
        Me.PictureBoxField1588.TabStop = False
        '
        'PictureBoxField1589
        '
        Me.PictureBoxField1589.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1589.Location = New System.Drawing.Point(520, 280)
        Me.PictureBoxField1589.Name = "PictureBoxField1589"
        Me.PictureBoxField1589.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1589.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1589.TabIndex = 3429
        Me.PictureBoxField1589.TabStop = False
        '
        'PictureBoxField1590
        '
        Me.PictureBoxField1590.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1590.Location = New System.Drawing.Point(520, 290)
        Me.PictureBoxField1590.Name = "PictureBoxField1590"
        Me.PictureBoxField1590.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1590.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1590.TabIndex = 3430
        Me.PictureBoxField1590.TabStop = False
        '
        'PictureBoxField1591
        '
        Me.PictureBoxField1591.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1591.Location = New System.Drawing.Point(530, 0)
        Me.PictureBoxField1591.Name = "PictureBoxField1591"
        Me.PictureBoxField1591.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1591.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1591.TabIndex = 3431
        Me.PictureBoxField1591.TabStop = False
        '
        'PictureBoxField1592
        '
        Me.PictureBoxField1592.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1592.Location = New System.Drawing.Point(530, 10)
        Me.PictureBoxField1592.Name = "PictureBoxField1592"
        Me.PictureBoxField1592.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1592.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1592.TabIndex = 3432
        Me.PictureBoxField1592.TabStop = False
        '
        'PictureBoxField1593
        '
        Me.PictureBoxField1593.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1593.Location = New System.Drawing.Point(530, 20)
        Me.PictureBoxField1593.Name = "PictureBoxField1593"
        Me.PictureBoxField1593.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1593.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1593.TabIndex = 3433
        Me.PictureBoxField1593.TabStop = False
        '
        'PictureBoxField1594
        '
        Me.PictureBoxField1594.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1594.Location = New System.Drawing.Point(530, 30)
        Me.PictureBoxField1594.Name = "PictureBoxField1594"
        Me.PictureBoxField1594.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1594.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1594.TabIndex = 3434
        Me.PictureBoxField1594.TabStop = False
        '
        'PictureBoxField1595
        '
        Me.PictureBoxField1595.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1595.Location = New System.Drawing.Point(530, 40)
        Me.PictureBoxField1595.Name = "PictureBoxField1595"
        Me.PictureBoxField1595.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1595.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1595.TabIndex = 3435
        Me.PictureBoxField1595.TabStop = False
        '
        'PictureBoxField1596
        '
        Me.PictureBoxField1596.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1596.Location = New System.Drawing.Point(530, 50)
        Me.PictureBoxField1596.Name = "PictureBoxField1596"
        Me.PictureBoxField1596.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1596.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1596.TabIndex = 3436
        Me.PictureBoxField1596.TabStop = False
        '
        'PictureBoxField1597
        '
        Me.PictureBoxField1597.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1597.Location = New System.Drawing.Point(530, 60)
        Me.PictureBoxField1597.Name = "PictureBoxField1597"
        Me.PictureBoxField1597.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1597.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1597.TabIndex = 3437
        Me.PictureBoxField1597.TabStop = False
        '
        'PictureBoxField1598
        '
        Me.PictureBoxField1598.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1598.Location = New System.Drawing.Point(530, 70)
        Me.PictureBoxField1598.Name = "PictureBoxField1598"
        Me.PictureBoxField1598.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1598.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1598.TabIndex = 3438
        Me.PictureBoxField1598.TabStop = False
        '
        'PictureBoxField1599
        '
        Me.PictureBoxField1599.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1599.Location = New System.Drawing.Point(530, 80)
        Me.PictureBoxField1599.Name = "PictureBoxField1599"
        Me.PictureBoxField1599.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1599.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1599.TabIndex = 3439
        Me.PictureBoxField1599.TabStop = False
        '
        'PictureBoxField1600
        '
        Me.PictureBoxField1600.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1600.Location = New System.Drawing.Point(530, 90)
        Me.PictureBoxField1600.Name = "PictureBoxField1600"
        Me.PictureBoxField1600.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1600.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1600.TabIndex = 3440
        Me.PictureBoxField1600.TabStop = False
        '
        'PictureBoxField1601
        '
        Me.PictureBoxField1601.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1601.Location = New System.Drawing.Point(530, 100)
        Me.PictureBoxField1601.Name = "PictureBoxField1601"
        Me.PictureBoxField1601.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1601.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1601.TabIndex = 3441
        Me.PictureBoxField1601.TabStop = False
        '
        'PictureBoxField1602
        '
        Me.PictureBoxField1602.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1602.Location = New System.Drawing.Point(530, 110)
        Me.PictureBoxField1602.Name = "PictureBoxField1602"
        Me.PictureBoxField1602.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1602.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1602.TabIndex = 3442
        Me.PictureBoxField1602.TabStop = False
        '
        'PictureBoxField1603
        '
        Me.PictureBoxField1603.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1603.Location = New System.Drawing.Point(530, 120)
        Me.PictureBoxField1603.Name = "PictureBoxField1603"
        Me.PictureBoxField1603.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1603.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1603.TabIndex = 3443
        Me.PictureBoxField1603.TabStop = False
        '
        'PictureBoxField1604
        '
        Me.PictureBoxField1604.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1604.Location = New System.Drawing.Point(530, 130)
        Me.PictureBoxField1604.Name = "PictureBoxField1604"
        Me.PictureBoxField1604.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1604.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1604.TabIndex = 3444
        Me.PictureBoxField1604.TabStop = False
        '
        'PictureBoxField1605
        '
        Me.PictureBoxField1605.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1605.Location = New System.Drawing.Point(530, 140)
        Me.PictureBoxField1605.Name = "PictureBoxField1605"
        Me.PictureBoxField1605.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1605.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1605.TabIndex = 3445
        Me.PictureBoxField1605.TabStop = False
        '
        'PictureBoxField1606
        '
        Me.PictureBoxField1606.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1606.Location = New System.Drawing.Point(530, 150)
        Me.PictureBoxField1606.Name = "PictureBoxField1606"
        Me.PictureBoxField1606.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1606.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1606.TabIndex = 3446
        Me.PictureBoxField1606.TabStop = False
        '
        'PictureBoxField1607
        '
        Me.PictureBoxField1607.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1607.Location = New System.Drawing.Point(530, 160)
        Me.PictureBoxField1607.Name = "PictureBoxField1607"
        Me.PictureBoxField1607.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1607.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1607.TabIndex = 3447
        Me.PictureBoxField1607.TabStop = False
        '
        'PictureBoxField1608
        '
        Me.PictureBoxField1608.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1608.Location = New System.Drawing.Point(530, 170)
        Me.PictureBoxField1608.Name = "PictureBoxField1608"
        Me.PictureBoxField1608.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1608.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1608.TabIndex = 3448
        Me.PictureBoxField1608.TabStop = False
        '
        'PictureBoxField1609
        '
        Me.PictureBoxField1609.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1609.Location = New System.Drawing.Point(530, 180)
        Me.PictureBoxField1609.Name = "PictureBoxField1609"
        Me.PictureBoxField1609.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1609.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1609.TabIndex = 3449
        Me.PictureBoxField1609.TabStop = False
        '
        'PictureBoxField1610
        '
        Me.PictureBoxField1610.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1610.Location = New System.Drawing.Point(530, 190)
        Me.PictureBoxField1610.Name = "PictureBoxField1610"
        Me.PictureBoxField1610.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1610.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1610.TabIndex = 3450
        Me.PictureBoxField1610.TabStop = False
        '
        'PictureBoxField1611
        '
        Me.PictureBoxField1611.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1611.Location = New System.Drawing.Point(530, 200)
        Me.PictureBoxField1611.Name = "PictureBoxField1611"
        Me.PictureBoxField1611.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1611.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1611.TabIndex = 3451
        Me.PictureBoxField1611.TabStop = False
        '
        'PictureBoxField1612
        '
        Me.PictureBoxField1612.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1612.Location = New System.Drawing.Point(530, 210)
        Me.PictureBoxField1612.Name = "PictureBoxField1612"
        Me.PictureBoxField1612.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1612.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1612.TabIndex = 3452
        Me.PictureBoxField1612.TabStop = False
        '
        'PictureBoxField1613
        '
        Me.PictureBoxField1613.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1613.Location = New System.Drawing.Point(530, 220)
        Me.PictureBoxField1613.Name = "PictureBoxField1613"
        Me.PictureBoxField1613.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1613.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1613.TabIndex = 3453
        Me.PictureBoxField1613.TabStop = False
        '
        'PictureBoxField1614
        '
        Me.PictureBoxField1614.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1614.Location = New System.Drawing.Point(530, 230)
        Me.PictureBoxField1614.Name = "PictureBoxField1614"
        Me.PictureBoxField1614.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1614.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1614.TabIndex = 3454
        Me.PictureBoxField1614.TabStop = False
        '
        'PictureBoxField1615
        '
        Me.PictureBoxField1615.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1615.Location = New System.Drawing.Point(530, 240)
        Me.PictureBoxField1615.Name = "PictureBoxField1615"
        Me.PictureBoxField1615.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1615.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1615.TabIndex = 3455
        Me.PictureBoxField1615.TabStop = False
        '
        'PictureBoxField1616
        '
        Me.PictureBoxField1616.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1616.Location = New System.Drawing.Point(530, 250)
        Me.PictureBoxField1616.Name = "PictureBoxField1616"
        Me.PictureBoxField1616.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1616.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1616.TabIndex = 3456
        Me.PictureBoxField1616.TabStop = False
        '
        'PictureBoxField1617
        '
        Me.PictureBoxField1617.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1617.Location = New System.Drawing.Point(530, 260)
        Me.PictureBoxField1617.Name = "PictureBoxField1617"
        Me.PictureBoxField1617.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1617.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1617.TabIndex = 3457
        Me.PictureBoxField1617.TabStop = False
        '
        'PictureBoxField1618
        '
        Me.PictureBoxField1618.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1618.Location = New System.Drawing.Point(530, 270)
        Me.PictureBoxField1618.Name = "PictureBoxField1618"
        Me.PictureBoxField1618.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1618.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1618.TabIndex = 3458
        Me.PictureBoxField1618.TabStop = False
        '
        'PictureBoxField1619
        '
        Me.PictureBoxField1619.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1619.Location = New System.Drawing.Point(530, 280)
        Me.PictureBoxField1619.Name = "PictureBoxField1619"
        Me.PictureBoxField1619.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1619.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1619.TabIndex = 3459
        Me.PictureBoxField1619.TabStop = False
        '
        'PictureBoxField1620
        '
        Me.PictureBoxField1620.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1620.Location = New System.Drawing.Point(530, 290)
        Me.PictureBoxField1620.Name = "PictureBoxField1620"
        Me.PictureBoxField1620.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1620.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1620.TabIndex = 3460
        Me.PictureBoxField1620.TabStop = False
        '
        'PictureBoxField1621
        '
        Me.PictureBoxField1621.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1621.Location = New System.Drawing.Point(540, 0)
        Me.PictureBoxField1621.Name = "PictureBoxField1621"
        Me.PictureBoxField1621.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1621.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1621.TabIndex = 3461
        Me.PictureBoxField1621.TabStop = False
        '
        'PictureBoxField1622
        '
        Me.PictureBoxField1622.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1622.Location = New System.Drawing.Point(540, 10)
        Me.PictureBoxField1622.Name = "PictureBoxField1622"
        Me.PictureBoxField1622.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1622.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1622.TabIndex = 3462
        Me.PictureBoxField1622.TabStop = False
        '
        'PictureBoxField1623
        '
        Me.PictureBoxField1623.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1623.Location = New System.Drawing.Point(540, 20)
        Me.PictureBoxField1623.Name = "PictureBoxField1623"
        Me.PictureBoxField1623.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1623.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1623.TabIndex = 3463
        Me.PictureBoxField1623.TabStop = False
        '
        'PictureBoxField1624
        '
        Me.PictureBoxField1624.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1624.Location = New System.Drawing.Point(540, 30)
        Me.PictureBoxField1624.Name = "PictureBoxField1624"
        Me.PictureBoxField1624.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1624.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1624.TabIndex = 3464
        Me.PictureBoxField1624.TabStop = False
        '
        'PictureBoxField1625
        '
        Me.PictureBoxField1625.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1625.Location = New System.Drawing.Point(540, 40)
        Me.PictureBoxField1625.Name = "PictureBoxField1625"
        Me.PictureBoxField1625.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1625.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1625.TabIndex = 3465
        Me.PictureBoxField1625.TabStop = False
        '
        'PictureBoxField1626
        '
        Me.PictureBoxField1626.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1626.Location = New System.Drawing.Point(540, 50)
        Me.PictureBoxField1626.Name = "PictureBoxField1626"
        Me.PictureBoxField1626.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1626.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1626.TabIndex = 3466
        Me.PictureBoxField1626.TabStop = False
        '
        'PictureBoxField1627
        '
        Me.PictureBoxField1627.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1627.Location = New System.Drawing.Point(540, 60)
        Me.PictureBoxField1627.Name = "PictureBoxField1627"
        Me.PictureBoxField1627.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1627.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1627.TabIndex = 3467
        Me.PictureBoxField1627.TabStop = False
        '
        'PictureBoxField1628
        '
        Me.PictureBoxField1628.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1628.Location = New System.Drawing.Point(540, 70)
        Me.PictureBoxField1628.Name = "PictureBoxField1628"
        Me.PictureBoxField1628.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1628.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1628.TabIndex = 3468
        Me.PictureBoxField1628.TabStop = False
        '
        'PictureBoxField1629
        '
        Me.PictureBoxField1629.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1629.Location = New System.Drawing.Point(540, 80)
        Me.PictureBoxField1629.Name = "PictureBoxField1629"
        Me.PictureBoxField1629.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1629.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1629.TabIndex = 3469
        Me.PictureBoxField1629.TabStop = False
        '
        'PictureBoxField1630
        '
        Me.PictureBoxField1630.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1630.Location = New System.Drawing.Point(540, 90)
        Me.PictureBoxField1630.Name = "PictureBoxField1630"
        Me.PictureBoxField1630.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1630.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1630.TabIndex = 3470
        Me.PictureBoxField1630.TabStop = False
        '
        'PictureBoxField1631
        '
        Me.PictureBoxField1631.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1631.Location = New System.Drawing.Point(540, 100)
        Me.PictureBoxField1631.Name = "PictureBoxField1631"
        Me.PictureBoxField1631.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1631.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1631.TabIndex = 3471
        Me.PictureBoxField1631.TabStop = False
        '
        'PictureBoxField1632
        '
        Me.PictureBoxField1632.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1632.Location = New System.Drawing.Point(540, 110)
        Me.PictureBoxField1632.Name = "PictureBoxField1632"
        Me.PictureBoxField1632.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1632.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1632.TabIndex = 3472
        Me.PictureBoxField1632.TabStop = False
        '
        'PictureBoxField1633
        '
        Me.PictureBoxField1633.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1633.Location = New System.Drawing.Point(540, 120)
        Me.PictureBoxField1633.Name = "PictureBoxField1633"
        Me.PictureBoxField1633.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1633.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1633.TabIndex = 3473
        Me.PictureBoxField1633.TabStop = False
        '
        'PictureBoxField1634
        '
        Me.PictureBoxField1634.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1634.Location = New System.Drawing.Point(540, 130)
        Me.PictureBoxField1634.Name = "PictureBoxField1634"
        Me.PictureBoxField1634.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1634.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1634.TabIndex = 3474
        Me.PictureBoxField1634.TabStop = False
        '
        'PictureBoxField1635
        '
        Me.PictureBoxField1635.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1635.Location = New System.Drawing.Point(540, 140)
        Me.PictureBoxField1635.Name = "PictureBoxField1635"
        Me.PictureBoxField1635.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1635.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1635.TabIndex = 3475
        Me.PictureBoxField1635.TabStop = False
        '
        'PictureBoxField1636
        '
        Me.PictureBoxField1636.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1636.Location = New System.Drawing.Point(540, 150)
        Me.PictureBoxField1636.Name = "PictureBoxField1636"
        Me.PictureBoxField1636.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1636.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1636.TabIndex = 3476
        Me.PictureBoxField1636.TabStop = False
        '
        'PictureBoxField1637
        '
        Me.PictureBoxField1637.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1637.Location = New System.Drawing.Point(540, 160)
        Me.PictureBoxField1637.Name = "PictureBoxField1637"
        Me.PictureBoxField1637.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1637.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1637.TabIndex = 3477
        Me.PictureBoxField1637.TabStop = False
        '
        'PictureBoxField1638
        '
        Me.PictureBoxField1638.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1638.Location = New System.Drawing.Point(540, 170)
        Me.PictureBoxField1638.Name = "PictureBoxField1638"
        Me.PictureBoxField1638.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1638.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1638.TabIndex = 3478
        Me.PictureBoxField1638.TabStop = False
        '
        'PictureBoxField1639
        '
        Me.PictureBoxField1639.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1639.Location = New System.Drawing.Point(540, 180)
        Me.PictureBoxField1639.Name = "PictureBoxField1639"
        Me.PictureBoxField1639.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1639.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1639.TabIndex = 3479
        Me.PictureBoxField1639.TabStop = False
        '
        'PictureBoxField1640
        '
        Me.PictureBoxField1640.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1640.Location = New System.Drawing.Point(540, 190)
        Me.PictureBoxField1640.Name = "PictureBoxField1640"
        Me.PictureBoxField1640.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1640.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1640.TabIndex = 3480
        Me.PictureBoxField1640.TabStop = False
        '
        'PictureBoxField1641
        '
        Me.PictureBoxField1641.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1641.Location = New System.Drawing.Point(540, 200)
        Me.PictureBoxField1641.Name = "PictureBoxField1641"
        Me.PictureBoxField1641.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1641.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1641.TabIndex = 3481
        Me.PictureBoxField1641.TabStop = False
        '
        'PictureBoxField1642
        '
        Me.PictureBoxField1642.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1642.Location = New System.Drawing.Point(540, 210)
        Me.PictureBoxField1642.Name = "PictureBoxField1642"
        Me.PictureBoxField1642.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1642.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1642.TabIndex = 3482
        Me.PictureBoxField1642.TabStop = False
        '
        'PictureBoxField1643
        '
        Me.PictureBoxField1643.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1643.Location = New System.Drawing.Point(540, 220)
        Me.PictureBoxField1643.Name = "PictureBoxField1643"
        Me.PictureBoxField1643.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1643.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1643.TabIndex = 3483
        Me.PictureBoxField1643.TabStop = False
        '
        'PictureBoxField1644
        '
        Me.PictureBoxField1644.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1644.Location = New System.Drawing.Point(540, 230)
        Me.PictureBoxField1644.Name = "PictureBoxField1644"
        Me.PictureBoxField1644.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1644.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1644.TabIndex = 3484
        Me.PictureBoxField1644.TabStop = False
        '
        'PictureBoxField1645
        '
        Me.PictureBoxField1645.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1645.Location = New System.Drawing.Point(540, 240)
        Me.PictureBoxField1645.Name = "PictureBoxField1645"
        Me.PictureBoxField1645.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1645.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1645.TabIndex = 3485
        Me.PictureBoxField1645.TabStop = False
        '
        'PictureBoxField1646
        '
        Me.PictureBoxField1646.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1646.Location = New System.Drawing.Point(540, 250)
        Me.PictureBoxField1646.Name = "PictureBoxField1646"
        Me.PictureBoxField1646.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1646.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1646.TabIndex = 3486
        Me.PictureBoxField1646.TabStop = False
        '
        'PictureBoxField1647
        '
        Me.PictureBoxField1647.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1647.Location = New System.Drawing.Point(540, 260)
        Me.PictureBoxField1647.Name = "PictureBoxField1647"
        Me.PictureBoxField1647.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1647.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1647.TabIndex = 3487
        Me.PictureBoxField1647.TabStop = False
        '
        'PictureBoxField1648
        '
        Me.PictureBoxField1648.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1648.Location = New System.Drawing.Point(540, 270)
        Me.PictureBoxField1648.Name = "PictureBoxField1648"
        Me.PictureBoxField1648.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1648.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1648.TabIndex = 3488
        Me.PictureBoxField1648.TabStop = False
        '
        'PictureBoxField1649
        '
        Me.PictureBoxField1649.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1649.Location = New System.Drawing.Point(540, 280)
        Me.PictureBoxField1649.Name = "PictureBoxField1649"
        Me.PictureBoxField1649.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1649.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1649.TabIndex = 3489
        Me.PictureBoxField1649.TabStop = False
        '
        'PictureBoxField1650
        '
        Me.PictureBoxField1650.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1650.Location = New System.Drawing.Point(540, 290)
        Me.PictureBoxField1650.Name = "PictureBoxField1650"
        Me.PictureBoxField1650.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1650.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1650.TabIndex = 3490
        Me.PictureBoxField1650.TabStop = False
        '
        'PictureBoxField1651
        '
        Me.PictureBoxField1651.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1651.Location = New System.Drawing.Point(550, 0)
        Me.PictureBoxField1651.Name = "PictureBoxField1651"
        Me.PictureBoxField1651.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1651.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1651.TabIndex = 3491
        Me.PictureBoxField1651.TabStop = False
        '
        'PictureBoxField1652
        '
        Me.PictureBoxField1652.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1652.Location = New System.Drawing.Point(550, 10)
        Me.PictureBoxField1652.Name = "PictureBoxField1652"
        Me.PictureBoxField1652.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1652.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1652.TabIndex = 3492
        Me.PictureBoxField1652.TabStop = False
        '
        'PictureBoxField1653
        '
        Me.PictureBoxField1653.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1653.Location = New System.Drawing.Point(550, 20)
        Me.PictureBoxField1653.Name = "PictureBoxField1653"
        Me.PictureBoxField1653.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1653.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1653.TabIndex = 3493
        Me.PictureBoxField1653.TabStop = False
        '
        'PictureBoxField1654
        '
        Me.PictureBoxField1654.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1654.Location = New System.Drawing.Point(550, 30)
        Me.PictureBoxField1654.Name = "PictureBoxField1654"
        Me.PictureBoxField1654.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1654.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1654.TabIndex = 3494
        Me.PictureBoxField1654.TabStop = False
        '
        'PictureBoxField1655
        '
        Me.PictureBoxField1655.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1655.Location = New System.Drawing.Point(550, 40)
        Me.PictureBoxField1655.Name = "PictureBoxField1655"
        Me.PictureBoxField1655.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1655.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1655.TabIndex = 3495
        Me.PictureBoxField1655.TabStop = False
        '
        'PictureBoxField1656
        '
        Me.PictureBoxField1656.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1656.Location = New System.Drawing.Point(550, 50)
        Me.PictureBoxField1656.Name = "PictureBoxField1656"
        Me.PictureBoxField1656.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1656.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1656.TabIndex = 3496
        Me.PictureBoxField1656.TabStop = False
        '
        'PictureBoxField1657
        '
        Me.PictureBoxField1657.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1657.Location = New System.Drawing.Point(550, 60)
        Me.PictureBoxField1657.Name = "PictureBoxField1657"
        Me.PictureBoxField1657.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1657.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1657.TabIndex = 3497
        Me.PictureBoxField1657.TabStop = False
        '
        'PictureBoxField1658
        '
        Me.PictureBoxField1658.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1658.Location = New System.Drawing.Point(550, 70)
        Me.PictureBoxField1658.Name = "PictureBoxField1658"
    End Sub

End Class
