Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        '
        'PictureBoxField1449
        '
        Me.PictureBoxField1449.Location = New System.Drawing.Point(480, 80)
        Me.PictureBoxField1449.Name = "PictureBoxField1449"
        Me.PictureBoxField1449.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1449.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1449.TabIndex = 3289
        Me.PictureBoxField1449.TabStop = False
        '
        'PictureBoxField1450
        '
        Me.PictureBoxField1450.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1450.Location = New System.Drawing.Point(480, 90)
        Me.PictureBoxField1450.Name = "PictureBoxField1450"
        Me.PictureBoxField1450.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1450.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1450.TabIndex = 3290
        Me.PictureBoxField1450.TabStop = False
        '
        'PictureBoxField1451
        '
        Me.PictureBoxField1451.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1451.Location = New System.Drawing.Point(480, 100)
        Me.PictureBoxField1451.Name = "PictureBoxField1451"
        Me.PictureBoxField1451.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1451.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1451.TabIndex = 3291
        Me.PictureBoxField1451.TabStop = False
        '
        'PictureBoxField1452
        '
        Me.PictureBoxField1452.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1452.Location = New System.Drawing.Point(480, 110)
        Me.PictureBoxField1452.Name = "PictureBoxField1452"
        Me.PictureBoxField1452.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1452.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1452.TabIndex = 3292
        Me.PictureBoxField1452.TabStop = False
        '
        'PictureBoxField1453
        '
        Me.PictureBoxField1453.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1453.Location = New System.Drawing.Point(480, 120)
        Me.PictureBoxField1453.Name = "PictureBoxField1453"
        Me.PictureBoxField1453.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1453.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1453.TabIndex = 3293
        Me.PictureBoxField1453.TabStop = False
        '
        'PictureBoxField1454
        '
        Me.PictureBoxField1454.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1454.Location = New System.Drawing.Point(480, 130)
        Me.PictureBoxField1454.Name = "PictureBoxField1454"
        Me.PictureBoxField1454.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1454.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1454.TabIndex = 3294
        Me.PictureBoxField1454.TabStop = False
        '
        'PictureBoxField1455
        '
        Me.PictureBoxField1455.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1455.Location = New System.Drawing.Point(480, 140)
        Me.PictureBoxField1455.Name = "PictureBoxField1455"
        Me.PictureBoxField1455.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1455.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1455.TabIndex = 3295
        Me.PictureBoxField1455.TabStop = False
        '
        'PictureBoxField1456
        '
        Me.PictureBoxField1456.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1456.Location = New System.Drawing.Point(480, 150)
        Me.PictureBoxField1456.Name = "PictureBoxField1456"
        Me.PictureBoxField1456.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1456.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1456.TabIndex = 3296
        Me.PictureBoxField1456.TabStop = False
        '
        'PictureBoxField1457
        '
        Me.PictureBoxField1457.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1457.Location = New System.Drawing.Point(480, 160)
        Me.PictureBoxField1457.Name = "PictureBoxField1457"
        Me.PictureBoxField1457.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1457.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1457.TabIndex = 3297
        Me.PictureBoxField1457.TabStop = False
        '
        'PictureBoxField1458
        '
        Me.PictureBoxField1458.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1458.Location = New System.Drawing.Point(480, 170)
        Me.PictureBoxField1458.Name = "PictureBoxField1458"
        Me.PictureBoxField1458.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1458.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1458.TabIndex = 3298
        Me.PictureBoxField1458.TabStop = False
        '
        'PictureBoxField1459
        '
        Me.PictureBoxField1459.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1459.Location = New System.Drawing.Point(480, 180)
        Me.PictureBoxField1459.Name = "PictureBoxField1459"
        Me.PictureBoxField1459.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1459.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1459.TabIndex = 3299
        Me.PictureBoxField1459.TabStop = False
        '
        'PictureBoxField1460
        '
        Me.PictureBoxField1460.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1460.Location = New System.Drawing.Point(480, 190)
        Me.PictureBoxField1460.Name = "PictureBoxField1460"
        Me.PictureBoxField1460.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1460.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1460.TabIndex = 3300
        Me.PictureBoxField1460.TabStop = False
        '
        'PictureBoxField1461
        '
        Me.PictureBoxField1461.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1461.Location = New System.Drawing.Point(480, 200)
        Me.PictureBoxField1461.Name = "PictureBoxField1461"
        Me.PictureBoxField1461.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1461.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1461.TabIndex = 3301
        Me.PictureBoxField1461.TabStop = False
        '
        'PictureBoxField1462
        '
        Me.PictureBoxField1462.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1462.Location = New System.Drawing.Point(480, 210)
        Me.PictureBoxField1462.Name = "PictureBoxField1462"
        Me.PictureBoxField1462.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1462.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1462.TabIndex = 3302
        Me.PictureBoxField1462.TabStop = False
        '
        'PictureBoxField1463
        '
        Me.PictureBoxField1463.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1463.Location = New System.Drawing.Point(480, 220)
        Me.PictureBoxField1463.Name = "PictureBoxField1463"
        Me.PictureBoxField1463.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1463.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1463.TabIndex = 3303
        Me.PictureBoxField1463.TabStop = False
        '
        'PictureBoxField1464
        '
        Me.PictureBoxField1464.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1464.Location = New System.Drawing.Point(480, 230)
        Me.PictureBoxField1464.Name = "PictureBoxField1464"
        Me.PictureBoxField1464.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1464.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1464.TabIndex = 3304
        Me.PictureBoxField1464.TabStop = False
        '
        'PictureBoxField1465
        '
        Me.PictureBoxField1465.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1465.Location = New System.Drawing.Point(480, 240)
        Me.PictureBoxField1465.Name = "PictureBoxField1465"
        Me.PictureBoxField1465.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1465.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1465.TabIndex = 3305
        Me.PictureBoxField1465.TabStop = False
        '
        'PictureBoxField1466
        '
        Me.PictureBoxField1466.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1466.Location = New System.Drawing.Point(480, 250)
        Me.PictureBoxField1466.Name = "PictureBoxField1466"
        Me.PictureBoxField1466.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1466.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1466.TabIndex = 3306
        Me.PictureBoxField1466.TabStop = False
        '
        'PictureBoxField1467
        '
        Me.PictureBoxField1467.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1467.Location = New System.Drawing.Point(480, 260)
        Me.PictureBoxField1467.Name = "PictureBoxField1467"
        Me.PictureBoxField1467.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1467.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1467.TabIndex = 3307
        Me.PictureBoxField1467.TabStop = False
        '
        'PictureBoxField1468
        '
        Me.PictureBoxField1468.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1468.Location = New System.Drawing.Point(480, 270)
        Me.PictureBoxField1468.Name = "PictureBoxField1468"
        Me.PictureBoxField1468.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1468.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1468.TabIndex = 3308
        Me.PictureBoxField1468.TabStop = False
        '
        'PictureBoxField1469
        '
        Me.PictureBoxField1469.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1469.Location = New System.Drawing.Point(480, 280)
        Me.PictureBoxField1469.Name = "PictureBoxField1469"
        Me.PictureBoxField1469.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1469.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1469.TabIndex = 3309
        Me.PictureBoxField1469.TabStop = False
        '
        'PictureBoxField1470
        '
        Me.PictureBoxField1470.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1470.Location = New System.Drawing.Point(480, 290)
        Me.PictureBoxField1470.Name = "PictureBoxField1470"
        Me.PictureBoxField1470.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1470.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1470.TabIndex = 3310
        Me.PictureBoxField1470.TabStop = False
        '
        'PictureBoxField1471
        '
        Me.PictureBoxField1471.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1471.Location = New System.Drawing.Point(490, 0)
        Me.PictureBoxField1471.Name = "PictureBoxField1471"
        Me.PictureBoxField1471.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1471.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1471.TabIndex = 3311
        Me.PictureBoxField1471.TabStop = False
        '
        'PictureBoxField1472
        '
        Me.PictureBoxField1472.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1472.Location = New System.Drawing.Point(490, 10)
        Me.PictureBoxField1472.Name = "PictureBoxField1472"
        Me.PictureBoxField1472.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1472.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1472.TabIndex = 3312
        Me.PictureBoxField1472.TabStop = False
        '
        'PictureBoxField1473
        '
        Me.PictureBoxField1473.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1473.Location = New System.Drawing.Point(490, 20)
        Me.PictureBoxField1473.Name = "PictureBoxField1473"
        Me.PictureBoxField1473.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1473.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1473.TabIndex = 3313
        Me.PictureBoxField1473.TabStop = False
        '
        'PictureBoxField1474
        '
        Me.PictureBoxField1474.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1474.Location = New System.Drawing.Point(490, 30)
        Me.PictureBoxField1474.Name = "PictureBoxField1474"
        Me.PictureBoxField1474.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1474.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1474.TabIndex = 3314
        Me.PictureBoxField1474.TabStop = False
        '
        'PictureBoxField1475
        '
        Me.PictureBoxField1475.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1475.Location = New System.Drawing.Point(490, 40)
        Me.PictureBoxField1475.Name = "PictureBoxField1475"
        Me.PictureBoxField1475.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1475.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1475.TabIndex = 3315
        Me.PictureBoxField1475.TabStop = False
        '
        'PictureBoxField1476
        '
        Me.PictureBoxField1476.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1476.Location = New System.Drawing.Point(490, 50)
        Me.PictureBoxField1476.Name = "PictureBoxField1476"
        Me.PictureBoxField1476.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1476.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1476.TabIndex = 3316
        Me.PictureBoxField1476.TabStop = False
        '
        'PictureBoxField1477
        '
        Me.PictureBoxField1477.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1477.Location = New System.Drawing.Point(490, 60)
        Me.PictureBoxField1477.Name = "PictureBoxField1477"
        Me.PictureBoxField1477.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1477.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1477.TabIndex = 3317
        Me.PictureBoxField1477.TabStop = False
        '
        'PictureBoxField1478
        '
        Me.PictureBoxField1478.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1478.Location = New System.Drawing.Point(490, 70)
        Me.PictureBoxField1478.Name = "PictureBoxField1478"
        Me.PictureBoxField1478.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1478.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1478.TabIndex = 3318
        Me.PictureBoxField1478.TabStop = False
        '
        'PictureBoxField1479
        '
        Me.PictureBoxField1479.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1479.Location = New System.Drawing.Point(490, 80)
        Me.PictureBoxField1479.Name = "PictureBoxField1479"
        Me.PictureBoxField1479.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1479.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1479.TabIndex = 3319
        Me.PictureBoxField1479.TabStop = False
        '
        'PictureBoxField1480
        '
        Me.PictureBoxField1480.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1480.Location = New System.Drawing.Point(490, 90)
        Me.PictureBoxField1480.Name = "PictureBoxField1480"
        Me.PictureBoxField1480.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1480.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1480.TabIndex = 3320
        Me.PictureBoxField1480.TabStop = False
        '
        'PictureBoxField1481
        '
        Me.PictureBoxField1481.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1481.Location = New System.Drawing.Point(490, 100)
        Me.PictureBoxField1481.Name = "PictureBoxField1481"
        Me.PictureBoxField1481.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1481.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1481.TabIndex = 3321
        Me.PictureBoxField1481.TabStop = False
        '
        'PictureBoxField1482
        '
        Me.PictureBoxField1482.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1482.Location = New System.Drawing.Point(490, 110)
        Me.PictureBoxField1482.Name = "PictureBoxField1482"
        Me.PictureBoxField1482.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1482.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1482.TabIndex = 3322
        Me.PictureBoxField1482.TabStop = False
        '
        'PictureBoxField1483
        '
        Me.PictureBoxField1483.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1483.Location = New System.Drawing.Point(490, 120)
        Me.PictureBoxField1483.Name = "PictureBoxField1483"
        Me.PictureBoxField1483.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1483.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1483.TabIndex = 3323
        Me.PictureBoxField1483.TabStop = False
        '
        'PictureBoxField1484
        '
        Me.PictureBoxField1484.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1484.Location = New System.Drawing.Point(490, 130)
        Me.PictureBoxField1484.Name = "PictureBoxField1484"
        Me.PictureBoxField1484.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1484.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1484.TabIndex = 3324
        Me.PictureBoxField1484.TabStop = False
        '
        'PictureBoxField1485
        '
        Me.PictureBoxField1485.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1485.Location = New System.Drawing.Point(490, 140)
        Me.PictureBoxField1485.Name = "PictureBoxField1485"
        Me.PictureBoxField1485.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1485.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1485.TabIndex = 3325
        Me.PictureBoxField1485.TabStop = False
        '
        'PictureBoxField1486
        '
        Me.PictureBoxField1486.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1486.Location = New System.Drawing.Point(490, 150)
        Me.PictureBoxField1486.Name = "PictureBoxField1486"
        Me.PictureBoxField1486.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1486.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1486.TabIndex = 3326
        Me.PictureBoxField1486.TabStop = False
        '
        'PictureBoxField1487
        '
        Me.PictureBoxField1487.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1487.Location = New System.Drawing.Point(490, 160)
        Me.PictureBoxField1487.Name = "PictureBoxField1487"
        Me.PictureBoxField1487.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1487.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1487.TabIndex = 3327
        Me.PictureBoxField1487.TabStop = False
        '
        'PictureBoxField1488
        '
        Me.PictureBoxField1488.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1488.Location = New System.Drawing.Point(490, 170)
        Me.PictureBoxField1488.Name = "PictureBoxField1488"
        Me.PictureBoxField1488.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1488.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1488.TabIndex = 3328
        Me.PictureBoxField1488.TabStop = False
        '
        'PictureBoxField1489
        '
        Me.PictureBoxField1489.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1489.Location = New System.Drawing.Point(490, 180)
        Me.PictureBoxField1489.Name = "PictureBoxField1489"
        Me.PictureBoxField1489.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1489.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1489.TabIndex = 3329
        Me.PictureBoxField1489.TabStop = False
        '
        'PictureBoxField1490
        '
        Me.PictureBoxField1490.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1490.Location = New System.Drawing.Point(490, 190)
        Me.PictureBoxField1490.Name = "PictureBoxField1490"
        Me.PictureBoxField1490.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1490.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1490.TabIndex = 3330
        Me.PictureBoxField1490.TabStop = False
        '
        'PictureBoxField1491
        '
        Me.PictureBoxField1491.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1491.Location = New System.Drawing.Point(490, 200)
        Me.PictureBoxField1491.Name = "PictureBoxField1491"
        Me.PictureBoxField1491.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1491.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1491.TabIndex = 3331
        Me.PictureBoxField1491.TabStop = False
        '
        'PictureBoxField1492
        '
        Me.PictureBoxField1492.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1492.Location = New System.Drawing.Point(490, 210)
        Me.PictureBoxField1492.Name = "PictureBoxField1492"
        Me.PictureBoxField1492.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1492.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1492.TabIndex = 3332
        Me.PictureBoxField1492.TabStop = False
        '
        'PictureBoxField1493
        '
        Me.PictureBoxField1493.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1493.Location = New System.Drawing.Point(490, 220)
        Me.PictureBoxField1493.Name = "PictureBoxField1493"
        Me.PictureBoxField1493.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1493.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1493.TabIndex = 3333
        Me.PictureBoxField1493.TabStop = False
        '
        'PictureBoxField1494
        '
        Me.PictureBoxField1494.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1494.Location = New System.Drawing.Point(490, 230)
        Me.PictureBoxField1494.Name = "PictureBoxField1494"
        Me.PictureBoxField1494.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1494.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1494.TabIndex = 3334
        Me.PictureBoxField1494.TabStop = False
        '
        'PictureBoxField1495
        '
        Me.PictureBoxField1495.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1495.Location = New System.Drawing.Point(490, 240)
        Me.PictureBoxField1495.Name = "PictureBoxField1495"
        Me.PictureBoxField1495.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1495.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1495.TabIndex = 3335
        Me.PictureBoxField1495.TabStop = False
        '
        'PictureBoxField1496
        '
        Me.PictureBoxField1496.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1496.Location = New System.Drawing.Point(490, 250)
        Me.PictureBoxField1496.Name = "PictureBoxField1496"
        Me.PictureBoxField1496.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1496.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1496.TabIndex = 3336
        Me.PictureBoxField1496.TabStop = False
        '
        'PictureBoxField1497
        '
        Me.PictureBoxField1497.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1497.Location = New System.Drawing.Point(490, 260)
        Me.PictureBoxField1497.Name = "PictureBoxField1497"
        Me.PictureBoxField1497.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1497.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1497.TabIndex = 3337
        Me.PictureBoxField1497.TabStop = False
        '
        'PictureBoxField1498
        '
        Me.PictureBoxField1498.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1498.Location = New System.Drawing.Point(490, 270)
        Me.PictureBoxField1498.Name = "PictureBoxField1498"
        Me.PictureBoxField1498.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1498.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1498.TabIndex = 3338
        Me.PictureBoxField1498.TabStop = False
        '
        'PictureBoxField1499
        '
        Me.PictureBoxField1499.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1499.Location = New System.Drawing.Point(490, 280)
        Me.PictureBoxField1499.Name = "PictureBoxField1499"
        Me.PictureBoxField1499.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1499.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1499.TabIndex = 3339
        Me.PictureBoxField1499.TabStop = False
        '
        'PictureBoxField1500
        '
        Me.PictureBoxField1500.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1500.Location = New System.Drawing.Point(490, 290)
        Me.PictureBoxField1500.Name = "PictureBoxField1500"
        Me.PictureBoxField1500.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1500.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1500.TabIndex = 3340
        Me.PictureBoxField1500.TabStop = False
        '
        'PictureBoxField1501
        '
        Me.PictureBoxField1501.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1501.Location = New System.Drawing.Point(500, 0)
        Me.PictureBoxField1501.Name = "PictureBoxField1501"
        Me.PictureBoxField1501.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1501.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1501.TabIndex = 3341
        Me.PictureBoxField1501.TabStop = False
        '
        'PictureBoxField1502
        '
        Me.PictureBoxField1502.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1502.Location = New System.Drawing.Point(500, 10)
        Me.PictureBoxField1502.Name = "PictureBoxField1502"
        Me.PictureBoxField1502.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1502.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1502.TabIndex = 3342
        Me.PictureBoxField1502.TabStop = False
        '
        'PictureBoxField1503
        '
        Me.PictureBoxField1503.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1503.Location = New System.Drawing.Point(500, 20)
        Me.PictureBoxField1503.Name = "PictureBoxField1503"
        Me.PictureBoxField1503.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1503.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1503.TabIndex = 3343
        Me.PictureBoxField1503.TabStop = False
        '
        'PictureBoxField1504
        '
        Me.PictureBoxField1504.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1504.Location = New System.Drawing.Point(500, 30)
        Me.PictureBoxField1504.Name = "PictureBoxField1504"
        Me.PictureBoxField1504.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1504.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1504.TabIndex = 3344
        Me.PictureBoxField1504.TabStop = False
        '
        'PictureBoxField1505
        '
        Me.PictureBoxField1505.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1505.Location = New System.Drawing.Point(500, 40)
        Me.PictureBoxField1505.Name = "PictureBoxField1505"
        Me.PictureBoxField1505.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1505.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1505.TabIndex = 3345
        Me.PictureBoxField1505.TabStop = False
        '
        'PictureBoxField1506
        '
        Me.PictureBoxField1506.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1506.Location = New System.Drawing.Point(500, 50)
        Me.PictureBoxField1506.Name = "PictureBoxField1506"
        Me.PictureBoxField1506.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1506.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1506.TabIndex = 3346
        Me.PictureBoxField1506.TabStop = False
        '
        'PictureBoxField1507
        '
        Me.PictureBoxField1507.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1507.Location = New System.Drawing.Point(500, 60)
        Me.PictureBoxField1507.Name = "PictureBoxField1507"
        Me.PictureBoxField1507.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1507.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1507.TabIndex = 3347
        Me.PictureBoxField1507.TabStop = False
        '
        'PictureBoxField1508
        '
        Me.PictureBoxField1508.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1508.Location = New System.Drawing.Point(500, 70)
        Me.PictureBoxField1508.Name = "PictureBoxField1508"
        Me.PictureBoxField1508.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1508.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1508.TabIndex = 3348
        Me.PictureBoxField1508.TabStop = False
        '
        'PictureBoxField1509
        '
        Me.PictureBoxField1509.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1509.Location = New System.Drawing.Point(500, 80)
        Me.PictureBoxField1509.Name = "PictureBoxField1509"
        Me.PictureBoxField1509.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1509.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1509.TabIndex = 3349
        Me.PictureBoxField1509.TabStop = False
        '
        'PictureBoxField1510
        '
        Me.PictureBoxField1510.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1510.Location = New System.Drawing.Point(500, 90)
        Me.PictureBoxField1510.Name = "PictureBoxField1510"
        Me.PictureBoxField1510.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1510.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1510.TabIndex = 3350
        Me.PictureBoxField1510.TabStop = False
        '
        'PictureBoxField1511
        '
        Me.PictureBoxField1511.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1511.Location = New System.Drawing.Point(500, 100)
        Me.PictureBoxField1511.Name = "PictureBoxField1511"
        Me.PictureBoxField1511.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1511.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1511.TabIndex = 3351
        Me.PictureBoxField1511.TabStop = False
        '
        'PictureBoxField1512
        '
        Me.PictureBoxField1512.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1512.Location = New System.Drawing.Point(500, 110)
        Me.PictureBoxField1512.Name = "PictureBoxField1512"
        Me.PictureBoxField1512.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1512.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1512.TabIndex = 3352
        Me.PictureBoxField1512.TabStop = False
        '
        'PictureBoxField1513
        '
        Me.PictureBoxField1513.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1513.Location = New System.Drawing.Point(500, 120)
        Me.PictureBoxField1513.Name = "PictureBoxField1513"
        Me.PictureBoxField1513.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1513.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1513.TabIndex = 3353
        Me.PictureBoxField1513.TabStop = False
        '
        'PictureBoxField1514
        '
        Me.PictureBoxField1514.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1514.Location = New System.Drawing.Point(500, 130)
        Me.PictureBoxField1514.Name = "PictureBoxField1514"
        Me.PictureBoxField1514.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1514.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1514.TabIndex = 3354
        Me.PictureBoxField1514.TabStop = False
        '
        'PictureBoxField1515
        '
        Me.PictureBoxField1515.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1515.Location = New System.Drawing.Point(500, 140)
        Me.PictureBoxField1515.Name = "PictureBoxField1515"
        Me.PictureBoxField1515.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1515.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1515.TabIndex = 3355
        Me.PictureBoxField1515.TabStop = False
        '
        'PictureBoxField1516
        '
        Me.PictureBoxField1516.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1516.Location = New System.Drawing.Point(500, 150)
        Me.PictureBoxField1516.Name = "PictureBoxField1516"
        Me.PictureBoxField1516.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1516.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1516.TabIndex = 3356
        Me.PictureBoxField1516.TabStop = False
        '
        'PictureBoxField1517
        '
        Me.PictureBoxField1517.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1517.Location = New System.Drawing.Point(500, 160)
        Me.PictureBoxField1517.Name = "PictureBoxField1517"
        Me.PictureBoxField1517.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1517.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1517.TabIndex = 3357
        Me.PictureBoxField1517.TabStop = False
        '
        'PictureBoxField1518
        '
        Me.PictureBoxField1518.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1518.Location = New System.Drawing.Point(500, 170)
        Me.PictureBoxField1518.Name = "PictureBoxField1518"
        Me.PictureBoxField1518.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1518.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1518.TabIndex = 3358
        Me.PictureBoxField1518.TabStop = False
        '
        'PictureBoxField1519
        '
        Me.PictureBoxField1519.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1519.Location = New System.Drawing.Point(500, 180)
        Me.PictureBoxField1519.Name = "PictureBoxField1519"
        Me.PictureBoxField1519.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1519.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1519.TabIndex = 3359
        Me.PictureBoxField1519.TabStop = False
        '
        'PictureBoxField1520
        '
        Me.PictureBoxField1520.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1520.Location = New System.Drawing.Point(500, 190)
        Me.PictureBoxField1520.Name = "PictureBoxField1520"
        Me.PictureBoxField1520.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1520.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1520.TabIndex = 3360
        Me.PictureBoxField1520.TabStop = False
        '
        'PictureBoxField1521
        '
        Me.PictureBoxField1521.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1521.Location = New System.Drawing.Point(500, 200)
        Me.PictureBoxField1521.Name = "PictureBoxField1521"
        Me.PictureBoxField1521.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1521.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1521.TabIndex = 3361
        Me.PictureBoxField1521.TabStop = False
        '
        'PictureBoxField1522
        '
        Me.PictureBoxField1522.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1522.Location = New System.Drawing.Point(500, 210)
        Me.PictureBoxField1522.Name = "PictureBoxField1522"
        Me.PictureBoxField1522.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1522.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1522.TabIndex = 3362
        Me.PictureBoxField1522.TabStop = False
        '
        'PictureBoxField1523
        '
        Me.PictureBoxField1523.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1523.Location = New System.Drawing.Point(500, 220)
        Me.PictureBoxField1523.Name = "PictureBoxField1523"
        Me.PictureBoxField1523.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1523.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1523.TabIndex = 3363
        Me.PictureBoxField1523.TabStop = False
        '
        'PictureBoxField1524
        '
        Me.PictureBoxField1524.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1524.Location = New System.Drawing.Point(500, 230)
        Me.PictureBoxField1524.Name = "PictureBoxField1524"
        Me.PictureBoxField1524.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1524.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1524.TabIndex = 3364
        Me.PictureBoxField1524.TabStop = False
        '
        'PictureBoxField1525
        '
        Me.PictureBoxField1525.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1525.Location = New System.Drawing.Point(500, 240)
        Me.PictureBoxField1525.Name = "PictureBoxField1525"
        Me.PictureBoxField1525.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1525.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1525.TabIndex = 3365
        Me.PictureBoxField1525.TabStop = False
        '
        'PictureBoxField1526
        '
        Me.PictureBoxField1526.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1526.Location = New System.Drawing.Point(500, 250)
        Me.PictureBoxField1526.Name = "PictureBoxField1526"
        Me.PictureBoxField1526.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1526.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1526.TabIndex = 3366
        Me.PictureBoxField1526.TabStop = False
        '
        'PictureBoxField1527
        '
        Me.PictureBoxField1527.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1527.Location = New System.Drawing.Point(500, 260)
        Me.PictureBoxField1527.Name = "PictureBoxField1527"
        Me.PictureBoxField1527.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1527.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1527.TabIndex = 3367
        Me.PictureBoxField1527.TabStop = False
        '
        'PictureBoxField1528
        '
        Me.PictureBoxField1528.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1528.Location = New System.Drawing.Point(500, 270)
        Me.PictureBoxField1528.Name = "PictureBoxField1528"
        Me.PictureBoxField1528.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1528.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1528.TabIndex = 3368
        Me.PictureBoxField1528.TabStop = False
        '
        'PictureBoxField1529
        '
        Me.PictureBoxField1529.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1529.Location = New System.Drawing.Point(500, 280)
        Me.PictureBoxField1529.Name = "PictureBoxField1529"
        Me.PictureBoxField1529.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1529.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1529.TabIndex = 3369
        Me.PictureBoxField1529.TabStop = False
        '
        'PictureBoxField1530
        '
        Me.PictureBoxField1530.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1530.Location = New System.Drawing.Point(500, 290)
        Me.PictureBoxField1530.Name = "PictureBoxField1530"
        Me.PictureBoxField1530.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1530.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1530.TabIndex = 3370
        Me.PictureBoxField1530.TabStop = False
        '
        'PictureBoxField1531
        '
        Me.PictureBoxField1531.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1531.Location = New System.Drawing.Point(510, 0)
        Me.PictureBoxField1531.Name = "PictureBoxField1531"
        Me.PictureBoxField1531.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1531.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1531.TabIndex = 3371
        Me.PictureBoxField1531.TabStop = False
        '
        'PictureBoxField1532
        '
        Me.PictureBoxField1532.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1532.Location = New System.Drawing.Point(510, 10)
        Me.PictureBoxField1532.Name = "PictureBoxField1532"
        Me.PictureBoxField1532.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1532.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1532.TabIndex = 3372
        Me.PictureBoxField1532.TabStop = False
        '
        'PictureBoxField1533
        '
        Me.PictureBoxField1533.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1533.Location = New System.Drawing.Point(510, 20)
        Me.PictureBoxField1533.Name = "PictureBoxField1533"
        Me.PictureBoxField1533.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1533.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1533.TabIndex = 3373
        Me.PictureBoxField1533.TabStop = False
        '
        'PictureBoxField1534
        '
        Me.PictureBoxField1534.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1534.Location = New System.Drawing.Point(510, 30)
        Me.PictureBoxField1534.Name = "PictureBoxField1534"
        Me.PictureBoxField1534.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1534.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1534.TabIndex = 3374
        Me.PictureBoxField1534.TabStop = False
        '
        'PictureBoxField1535
        '
        Me.PictureBoxField1535.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1535.Location = New System.Drawing.Point(510, 40)
        Me.PictureBoxField1535.Name = "PictureBoxField1535"
        Me.PictureBoxField1535.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1535.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1535.TabIndex = 3375
        Me.PictureBoxField1535.TabStop = False
        '
        'PictureBoxField1536
        '
        Me.PictureBoxField1536.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1536.Location = New System.Drawing.Point(510, 50)
        Me.PictureBoxField1536.Name = "PictureBoxField1536"
        Me.PictureBoxField1536.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1536.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1536.TabIndex = 3376
        Me.PictureBoxField1536.TabStop = False
        '
        'PictureBoxField1537
        '
        Me.PictureBoxField1537.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1537.Location = New System.Drawing.Point(510, 60)
        Me.PictureBoxField1537.Name = "PictureBoxField1537"
        Me.PictureBoxField1537.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1537.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1537.TabIndex = 3377
        Me.PictureBoxField1537.TabStop = False
        '
        'PictureBoxField1538
        '
        Me.PictureBoxField1538.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1538.Location = New System.Drawing.Point(510, 70)
        Me.PictureBoxField1538.Name = "PictureBoxField1538"
        Me.PictureBoxField1538.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1538.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1538.TabIndex = 3378
        Me.PictureBoxField1538.TabStop = False
        '
        'PictureBoxField1539
        '
        Me.PictureBoxField1539.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1539.Location = New System.Drawing.Point(510, 80)
        Me.PictureBoxField1539.Name = "PictureBoxField1539"
        Me.PictureBoxField1539.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1539.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1539.TabIndex = 3379
        Me.PictureBoxField1539.TabStop = False
        '
        'PictureBoxField1540
        '
        Me.PictureBoxField1540.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1540.Location = New System.Drawing.Point(510, 90)
        Me.PictureBoxField1540.Name = "PictureBoxField1540"
        Me.PictureBoxField1540.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1540.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1540.TabIndex = 3380
        Me.PictureBoxField1540.TabStop = False
        '
        'PictureBoxField1541
        '
        Me.PictureBoxField1541.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1541.Location = New System.Drawing.Point(510, 100)
        Me.PictureBoxField1541.Name = "PictureBoxField1541"
        Me.PictureBoxField1541.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1541.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1541.TabIndex = 3381
        Me.PictureBoxField1541.TabStop = False
        '
        'PictureBoxField1542
        '
        Me.PictureBoxField1542.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1542.Location = New System.Drawing.Point(510, 110)
        Me.PictureBoxField1542.Name = "PictureBoxField1542"
        Me.PictureBoxField1542.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1542.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1542.TabIndex = 3382
        Me.PictureBoxField1542.TabStop = False
        '
        'PictureBoxField1543
        '
        Me.PictureBoxField1543.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1543.Location = New System.Drawing.Point(510, 120)
        Me.PictureBoxField1543.Name = "PictureBoxField1543"
        Me.PictureBoxField1543.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1543.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1543.TabIndex = 3383
        Me.PictureBoxField1543.TabStop = False
        '
        'PictureBoxField1544
        '
        Me.PictureBoxField1544.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1544.Location = New System.Drawing.Point(510, 130)
        Me.PictureBoxField1544.Name = "PictureBoxField1544"
        Me.PictureBoxField1544.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1544.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1544.TabIndex = 3384
        Me.PictureBoxField1544.TabStop = False
        '
        'PictureBoxField1545
        '
        Me.PictureBoxField1545.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1545.Location = New System.Drawing.Point(510, 140)
        Me.PictureBoxField1545.Name = "PictureBoxField1545"
        Me.PictureBoxField1545.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1545.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1545.TabIndex = 3385
        Me.PictureBoxField1545.TabStop = False
        '
        'PictureBoxField1546
        '
        Me.PictureBoxField1546.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1546.Location = New System.Drawing.Point(510, 150)
        Me.PictureBoxField1546.Name = "PictureBoxField1546"
        Me.PictureBoxField1546.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1546.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1546.TabIndex = 3386
        Me.PictureBoxField1546.TabStop = False
        '
        'PictureBoxField1547
        '
        Me.PictureBoxField1547.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1547.Location = New System.Drawing.Point(510, 160)
        Me.PictureBoxField1547.Name = "PictureBoxField1547"
        Me.PictureBoxField1547.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1547.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1547.TabIndex = 3387
        Me.PictureBoxField1547.TabStop = False
        '
        'PictureBoxField1548
        '
        Me.PictureBoxField1548.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1548.Location = New System.Drawing.Point(510, 170)
        Me.PictureBoxField1548.Name = "PictureBoxField1548"
        Me.PictureBoxField1548.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1548.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1548.TabIndex = 3388
        Me.PictureBoxField1548.TabStop = False
        '
        'PictureBoxField1549
        '
        Me.PictureBoxField1549.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1549.Location = New System.Drawing.Point(510, 180)
        Me.PictureBoxField1549.Name = "PictureBoxField1549"
        Me.PictureBoxField1549.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1549.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1549.TabIndex = 3389
        Me.PictureBoxField1549.TabStop = False
        '
        'PictureBoxField1550
        '
        Me.PictureBoxField1550.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1550.Location = New System.Drawing.Point(510, 190)
        Me.PictureBoxField1550.Name = "PictureBoxField1550"
        Me.PictureBoxField1550.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1550.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1550.TabIndex = 3390
        Me.PictureBoxField1550.TabStop = False
        '
        'PictureBoxField1551
        '
        Me.PictureBoxField1551.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1551.Location = New System.Drawing.Point(510, 200)
        Me.PictureBoxField1551.Name = "PictureBoxField1551"
        Me.PictureBoxField1551.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1551.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1551.TabIndex = 3391
        Me.PictureBoxField1551.TabStop = False
        '
        'PictureBoxField1552
        '
        Me.PictureBoxField1552.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1552.Location = New System.Drawing.Point(510, 210)
        Me.PictureBoxField1552.Name = "PictureBoxField1552"
        Me.PictureBoxField1552.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1552.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1552.TabIndex = 3392
        Me.PictureBoxField1552.TabStop = False
        '
        'PictureBoxField1553
        '
        Me.PictureBoxField1553.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1553.Location = New System.Drawing.Point(510, 220)
        Me.PictureBoxField1553.Name = "PictureBoxField1553"
        Me.PictureBoxField1553.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1553.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    End Sub

End Class
