Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'PictureBoxField606
        '
        Me.PictureBoxField606.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField606.TabIndex = 2446
        Me.PictureBoxField606.TabStop = False
        '
        'PictureBoxField607
        '
        Me.PictureBoxField607.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField607.Location = New System.Drawing.Point(200, 60)
        Me.PictureBoxField607.Name = "PictureBoxField607"
        Me.PictureBoxField607.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField607.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField607.TabIndex = 2447
        Me.PictureBoxField607.TabStop = False
        '
        'PictureBoxField608
        '
        Me.PictureBoxField608.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField608.Location = New System.Drawing.Point(200, 70)
        Me.PictureBoxField608.Name = "PictureBoxField608"
        Me.PictureBoxField608.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField608.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField608.TabIndex = 2448
        Me.PictureBoxField608.TabStop = False
        '
        'PictureBoxField609
        '
        Me.PictureBoxField609.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField609.Location = New System.Drawing.Point(200, 80)
        Me.PictureBoxField609.Name = "PictureBoxField609"
        Me.PictureBoxField609.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField609.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField609.TabIndex = 2449
        Me.PictureBoxField609.TabStop = False
        '
        'PictureBoxField610
        '
        Me.PictureBoxField610.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField610.Location = New System.Drawing.Point(200, 90)
        Me.PictureBoxField610.Name = "PictureBoxField610"
        Me.PictureBoxField610.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField610.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField610.TabIndex = 2450
        Me.PictureBoxField610.TabStop = False
        '
        'PictureBoxField611
        '
        Me.PictureBoxField611.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField611.Location = New System.Drawing.Point(200, 100)
        Me.PictureBoxField611.Name = "PictureBoxField611"
        Me.PictureBoxField611.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField611.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField611.TabIndex = 2451
        Me.PictureBoxField611.TabStop = False
        '
        'PictureBoxField612
        '
        Me.PictureBoxField612.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField612.Location = New System.Drawing.Point(200, 110)
        Me.PictureBoxField612.Name = "PictureBoxField612"
        Me.PictureBoxField612.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField612.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField612.TabIndex = 2452
        Me.PictureBoxField612.TabStop = False
        '
        'PictureBoxField613
        '
        Me.PictureBoxField613.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField613.Location = New System.Drawing.Point(200, 120)
        Me.PictureBoxField613.Name = "PictureBoxField613"
        Me.PictureBoxField613.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField613.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField613.TabIndex = 2453
        Me.PictureBoxField613.TabStop = False
        '
        'PictureBoxField614
        '
        Me.PictureBoxField614.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField614.Location = New System.Drawing.Point(200, 130)
        Me.PictureBoxField614.Name = "PictureBoxField614"
        Me.PictureBoxField614.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField614.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField614.TabIndex = 2454
        Me.PictureBoxField614.TabStop = False
        '
        'PictureBoxField615
        '
        Me.PictureBoxField615.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField615.Location = New System.Drawing.Point(200, 140)
        Me.PictureBoxField615.Name = "PictureBoxField615"
        Me.PictureBoxField615.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField615.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField615.TabIndex = 2455
        Me.PictureBoxField615.TabStop = False
        '
        'PictureBoxField616
        '
        Me.PictureBoxField616.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField616.Location = New System.Drawing.Point(200, 150)
        Me.PictureBoxField616.Name = "PictureBoxField616"
        Me.PictureBoxField616.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField616.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField616.TabIndex = 2456
        Me.PictureBoxField616.TabStop = False
        '
        'PictureBoxField617
        '
        Me.PictureBoxField617.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField617.Location = New System.Drawing.Point(200, 160)
        Me.PictureBoxField617.Name = "PictureBoxField617"
        Me.PictureBoxField617.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField617.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField617.TabIndex = 2457
        Me.PictureBoxField617.TabStop = False
        '
        'PictureBoxField618
        '
        Me.PictureBoxField618.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField618.Location = New System.Drawing.Point(200, 170)
        Me.PictureBoxField618.Name = "PictureBoxField618"
        Me.PictureBoxField618.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField618.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField618.TabIndex = 2458
        Me.PictureBoxField618.TabStop = False
        '
        'PictureBoxField619
        '
        Me.PictureBoxField619.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField619.Location = New System.Drawing.Point(200, 180)
        Me.PictureBoxField619.Name = "PictureBoxField619"
        Me.PictureBoxField619.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField619.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField619.TabIndex = 2459
        Me.PictureBoxField619.TabStop = False
        '
        'PictureBoxField620
        '
        Me.PictureBoxField620.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField620.Location = New System.Drawing.Point(200, 190)
        Me.PictureBoxField620.Name = "PictureBoxField620"
        Me.PictureBoxField620.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField620.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField620.TabIndex = 2460
        Me.PictureBoxField620.TabStop = False
        '
        'PictureBoxField621
        '
        Me.PictureBoxField621.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField621.Location = New System.Drawing.Point(200, 200)
        Me.PictureBoxField621.Name = "PictureBoxField621"
        Me.PictureBoxField621.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField621.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField621.TabIndex = 2461
        Me.PictureBoxField621.TabStop = False
        '
        'PictureBoxField622
        '
        Me.PictureBoxField622.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField622.Location = New System.Drawing.Point(200, 210)
        Me.PictureBoxField622.Name = "PictureBoxField622"
        Me.PictureBoxField622.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField622.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField622.TabIndex = 2462
        Me.PictureBoxField622.TabStop = False
        '
        'PictureBoxField623
        '
        Me.PictureBoxField623.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField623.Location = New System.Drawing.Point(200, 220)
        Me.PictureBoxField623.Name = "PictureBoxField623"
        Me.PictureBoxField623.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField623.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField623.TabIndex = 2463
        Me.PictureBoxField623.TabStop = False
        '
        'PictureBoxField624
        '
        Me.PictureBoxField624.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField624.Location = New System.Drawing.Point(200, 230)
        Me.PictureBoxField624.Name = "PictureBoxField624"
        Me.PictureBoxField624.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField624.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField624.TabIndex = 2464
        Me.PictureBoxField624.TabStop = False
        '
        'PictureBoxField625
        '
        Me.PictureBoxField625.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField625.Location = New System.Drawing.Point(200, 240)
        Me.PictureBoxField625.Name = "PictureBoxField625"
        Me.PictureBoxField625.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField625.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField625.TabIndex = 2465
        Me.PictureBoxField625.TabStop = False
        '
        'PictureBoxField626
        '
        Me.PictureBoxField626.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField626.Location = New System.Drawing.Point(200, 250)
        Me.PictureBoxField626.Name = "PictureBoxField626"
        Me.PictureBoxField626.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField626.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField626.TabIndex = 2466
        Me.PictureBoxField626.TabStop = False
        '
        'PictureBoxField627
        '
        Me.PictureBoxField627.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField627.Location = New System.Drawing.Point(200, 260)
        Me.PictureBoxField627.Name = "PictureBoxField627"
        Me.PictureBoxField627.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField627.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField627.TabIndex = 2467
        Me.PictureBoxField627.TabStop = False
        '
        'PictureBoxField628
        '
        Me.PictureBoxField628.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField628.Location = New System.Drawing.Point(200, 270)
        Me.PictureBoxField628.Name = "PictureBoxField628"
        Me.PictureBoxField628.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField628.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField628.TabIndex = 2468
        Me.PictureBoxField628.TabStop = False
        '
        'PictureBoxField629
        '
        Me.PictureBoxField629.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField629.Location = New System.Drawing.Point(200, 280)
        Me.PictureBoxField629.Name = "PictureBoxField629"
        Me.PictureBoxField629.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField629.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField629.TabIndex = 2469
        Me.PictureBoxField629.TabStop = False
        '
        'PictureBoxField630
        '
        Me.PictureBoxField630.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField630.Location = New System.Drawing.Point(200, 290)
        Me.PictureBoxField630.Name = "PictureBoxField630"
        Me.PictureBoxField630.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField630.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField630.TabIndex = 2470
        Me.PictureBoxField630.TabStop = False
        '
        'PictureBoxField631
        '
        Me.PictureBoxField631.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField631.Location = New System.Drawing.Point(210, 0)
        Me.PictureBoxField631.Name = "PictureBoxField631"
        Me.PictureBoxField631.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField631.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField631.TabIndex = 2471
        Me.PictureBoxField631.TabStop = False
        '
        'PictureBoxField632
        '
        Me.PictureBoxField632.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField632.Location = New System.Drawing.Point(210, 10)
        Me.PictureBoxField632.Name = "PictureBoxField632"
        Me.PictureBoxField632.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField632.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField632.TabIndex = 2472
        Me.PictureBoxField632.TabStop = False
        '
        'PictureBoxField633
        '
        Me.PictureBoxField633.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField633.Location = New System.Drawing.Point(210, 20)
        Me.PictureBoxField633.Name = "PictureBoxField633"
        Me.PictureBoxField633.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField633.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField633.TabIndex = 2473
        Me.PictureBoxField633.TabStop = False
        '
        'PictureBoxField634
        '
        Me.PictureBoxField634.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField634.Location = New System.Drawing.Point(210, 30)
        Me.PictureBoxField634.Name = "PictureBoxField634"
        Me.PictureBoxField634.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField634.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField634.TabIndex = 2474
        Me.PictureBoxField634.TabStop = False
        '
        'PictureBoxField635
        '
        Me.PictureBoxField635.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField635.Location = New System.Drawing.Point(210, 40)
        Me.PictureBoxField635.Name = "PictureBoxField635"
        Me.PictureBoxField635.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField635.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField635.TabIndex = 2475
        Me.PictureBoxField635.TabStop = False
        '
        'PictureBoxField636
        '
        Me.PictureBoxField636.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField636.Location = New System.Drawing.Point(210, 50)
        Me.PictureBoxField636.Name = "PictureBoxField636"
        Me.PictureBoxField636.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField636.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField636.TabIndex = 2476
        Me.PictureBoxField636.TabStop = False
        '
        'PictureBoxField637
        '
        Me.PictureBoxField637.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField637.Location = New System.Drawing.Point(210, 60)
        Me.PictureBoxField637.Name = "PictureBoxField637"
        Me.PictureBoxField637.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField637.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField637.TabIndex = 2477
        Me.PictureBoxField637.TabStop = False
        '
        'PictureBoxField638
        '
        Me.PictureBoxField638.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField638.Location = New System.Drawing.Point(210, 70)
        Me.PictureBoxField638.Name = "PictureBoxField638"
        Me.PictureBoxField638.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField638.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField638.TabIndex = 2478
        Me.PictureBoxField638.TabStop = False
        '
        'PictureBoxField639
        '
        Me.PictureBoxField639.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField639.Location = New System.Drawing.Point(210, 80)
        Me.PictureBoxField639.Name = "PictureBoxField639"
        Me.PictureBoxField639.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField639.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField639.TabIndex = 2479
        Me.PictureBoxField639.TabStop = False
        '
        'PictureBoxField640
        '
        Me.PictureBoxField640.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField640.Location = New System.Drawing.Point(210, 90)
        Me.PictureBoxField640.Name = "PictureBoxField640"
        Me.PictureBoxField640.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField640.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField640.TabIndex = 2480
        Me.PictureBoxField640.TabStop = False
        '
        'PictureBoxField641
        '
        Me.PictureBoxField641.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField641.Location = New System.Drawing.Point(210, 100)
        Me.PictureBoxField641.Name = "PictureBoxField641"
        Me.PictureBoxField641.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField641.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField641.TabIndex = 2481
        Me.PictureBoxField641.TabStop = False
        '
        'PictureBoxField642
        '
        Me.PictureBoxField642.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField642.Location = New System.Drawing.Point(210, 110)
        Me.PictureBoxField642.Name = "PictureBoxField642"
        Me.PictureBoxField642.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField642.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField642.TabIndex = 2482
        Me.PictureBoxField642.TabStop = False
        '
        'PictureBoxField643
        '
        Me.PictureBoxField643.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField643.Location = New System.Drawing.Point(210, 120)
        Me.PictureBoxField643.Name = "PictureBoxField643"
        Me.PictureBoxField643.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField643.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField643.TabIndex = 2483
        Me.PictureBoxField643.TabStop = False
        '
        'PictureBoxField644
        '
        Me.PictureBoxField644.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField644.Location = New System.Drawing.Point(210, 130)
        Me.PictureBoxField644.Name = "PictureBoxField644"
        Me.PictureBoxField644.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField644.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField644.TabIndex = 2484
        Me.PictureBoxField644.TabStop = False
        '
        'PictureBoxField645
        '
        Me.PictureBoxField645.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField645.Location = New System.Drawing.Point(210, 140)
        Me.PictureBoxField645.Name = "PictureBoxField645"
        Me.PictureBoxField645.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField645.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField645.TabIndex = 2485
        Me.PictureBoxField645.TabStop = False
        '
        'PictureBoxField646
        '
        Me.PictureBoxField646.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField646.Location = New System.Drawing.Point(210, 150)
        Me.PictureBoxField646.Name = "PictureBoxField646"
        Me.PictureBoxField646.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField646.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField646.TabIndex = 2486
        Me.PictureBoxField646.TabStop = False
        '
        'PictureBoxField647
        '
        Me.PictureBoxField647.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField647.Location = New System.Drawing.Point(210, 160)
        Me.PictureBoxField647.Name = "PictureBoxField647"
        Me.PictureBoxField647.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField647.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField647.TabIndex = 2487
        Me.PictureBoxField647.TabStop = False
        '
        'PictureBoxField648
        '
        Me.PictureBoxField648.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField648.Location = New System.Drawing.Point(210, 170)
        Me.PictureBoxField648.Name = "PictureBoxField648"
        Me.PictureBoxField648.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField648.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField648.TabIndex = 2488
        Me.PictureBoxField648.TabStop = False
        '
        'PictureBoxField649
        '
        Me.PictureBoxField649.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField649.Location = New System.Drawing.Point(210, 180)
        Me.PictureBoxField649.Name = "PictureBoxField649"
        Me.PictureBoxField649.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField649.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField649.TabIndex = 2489
        Me.PictureBoxField649.TabStop = False
        '
        'PictureBoxField650
        '
        Me.PictureBoxField650.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField650.Location = New System.Drawing.Point(210, 190)
        Me.PictureBoxField650.Name = "PictureBoxField650"
        Me.PictureBoxField650.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField650.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField650.TabIndex = 2490
        Me.PictureBoxField650.TabStop = False
        '
        'PictureBoxField651
        '
        Me.PictureBoxField651.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField651.Location = New System.Drawing.Point(210, 200)
        Me.PictureBoxField651.Name = "PictureBoxField651"
        Me.PictureBoxField651.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField651.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField651.TabIndex = 2491
        Me.PictureBoxField651.TabStop = False
        '
        'PictureBoxField652
        '
        Me.PictureBoxField652.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField652.Location = New System.Drawing.Point(210, 210)
        Me.PictureBoxField652.Name = "PictureBoxField652"
        Me.PictureBoxField652.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField652.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField652.TabIndex = 2492
        Me.PictureBoxField652.TabStop = False
        '
        'PictureBoxField653
        '
        Me.PictureBoxField653.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField653.Location = New System.Drawing.Point(210, 220)
        Me.PictureBoxField653.Name = "PictureBoxField653"
        Me.PictureBoxField653.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField653.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField653.TabIndex = 2493
        Me.PictureBoxField653.TabStop = False
        '
        'PictureBoxField654
        '
        Me.PictureBoxField654.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField654.Location = New System.Drawing.Point(210, 230)
        Me.PictureBoxField654.Name = "PictureBoxField654"
        Me.PictureBoxField654.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField654.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField654.TabIndex = 2494
        Me.PictureBoxField654.TabStop = False
        '
        'PictureBoxField655
        '
        Me.PictureBoxField655.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField655.Location = New System.Drawing.Point(210, 240)
        Me.PictureBoxField655.Name = "PictureBoxField655"
        Me.PictureBoxField655.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField655.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField655.TabIndex = 2495
        Me.PictureBoxField655.TabStop = False
        '
        'PictureBoxField656
        '
        Me.PictureBoxField656.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField656.Location = New System.Drawing.Point(210, 250)
        Me.PictureBoxField656.Name = "PictureBoxField656"
        Me.PictureBoxField656.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField656.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField656.TabIndex = 2496
        Me.PictureBoxField656.TabStop = False
        '
        'PictureBoxField657
        '
        Me.PictureBoxField657.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField657.Location = New System.Drawing.Point(210, 260)
        Me.PictureBoxField657.Name = "PictureBoxField657"
        Me.PictureBoxField657.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField657.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField657.TabIndex = 2497
        Me.PictureBoxField657.TabStop = False
        '
        'PictureBoxField658
        '
        Me.PictureBoxField658.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField658.Location = New System.Drawing.Point(210, 270)
        Me.PictureBoxField658.Name = "PictureBoxField658"
        Me.PictureBoxField658.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField658.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField658.TabIndex = 2498
        Me.PictureBoxField658.TabStop = False
        '
        'PictureBoxField659
        '
        Me.PictureBoxField659.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField659.Location = New System.Drawing.Point(210, 280)
        Me.PictureBoxField659.Name = "PictureBoxField659"
        Me.PictureBoxField659.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField659.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField659.TabIndex = 2499
        Me.PictureBoxField659.TabStop = False
        '
        'PictureBoxField660
        '
        Me.PictureBoxField660.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField660.Location = New System.Drawing.Point(210, 290)
        Me.PictureBoxField660.Name = "PictureBoxField660"
        Me.PictureBoxField660.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField660.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField660.TabIndex = 2500
        Me.PictureBoxField660.TabStop = False
        '
        'PictureBoxField661
        '
        Me.PictureBoxField661.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField661.Location = New System.Drawing.Point(220, 0)
        Me.PictureBoxField661.Name = "PictureBoxField661"
        Me.PictureBoxField661.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField661.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField661.TabIndex = 2501
        Me.PictureBoxField661.TabStop = False
        '
        'PictureBoxField662
        '
        Me.PictureBoxField662.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField662.Location = New System.Drawing.Point(220, 10)
        Me.PictureBoxField662.Name = "PictureBoxField662"
        Me.PictureBoxField662.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField662.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField662.TabIndex = 2502
        Me.PictureBoxField662.TabStop = False
        '
        'PictureBoxField663
        '
        Me.PictureBoxField663.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField663.Location = New System.Drawing.Point(220, 20)
        Me.PictureBoxField663.Name = "PictureBoxField663"
        Me.PictureBoxField663.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField663.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField663.TabIndex = 2503
        Me.PictureBoxField663.TabStop = False
        '
        'PictureBoxField664
        '
        Me.PictureBoxField664.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField664.Location = New System.Drawing.Point(220, 30)
        Me.PictureBoxField664.Name = "PictureBoxField664"
        Me.PictureBoxField664.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField664.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField664.TabIndex = 2504
        Me.PictureBoxField664.TabStop = False
        '
        'PictureBoxField665
        '
        Me.PictureBoxField665.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField665.Location = New System.Drawing.Point(220, 40)
        Me.PictureBoxField665.Name = "PictureBoxField665"
        Me.PictureBoxField665.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField665.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField665.TabIndex = 2505
        Me.PictureBoxField665.TabStop = False
        '
        'PictureBoxField666
        '
        Me.PictureBoxField666.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField666.Location = New System.Drawing.Point(220, 50)
        Me.PictureBoxField666.Name = "PictureBoxField666"
        Me.PictureBoxField666.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField666.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField666.TabIndex = 2506
        Me.PictureBoxField666.TabStop = False
        '
        'PictureBoxField667
        '
        Me.PictureBoxField667.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField667.Location = New System.Drawing.Point(220, 60)
        Me.PictureBoxField667.Name = "PictureBoxField667"
        Me.PictureBoxField667.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField667.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField667.TabIndex = 2507
        Me.PictureBoxField667.TabStop = False
        '
        'PictureBoxField668
        '
        Me.PictureBoxField668.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField668.Location = New System.Drawing.Point(220, 70)
        Me.PictureBoxField668.Name = "PictureBoxField668"
        Me.PictureBoxField668.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField668.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField668.TabIndex = 2508
        Me.PictureBoxField668.TabStop = False
        '
        'PictureBoxField669
        '
        Me.PictureBoxField669.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField669.Location = New System.Drawing.Point(220, 80)
        Me.PictureBoxField669.Name = "PictureBoxField669"
        Me.PictureBoxField669.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField669.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField669.TabIndex = 2509
        Me.PictureBoxField669.TabStop = False
        '
        'PictureBoxField670
        '
        Me.PictureBoxField670.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField670.Location = New System.Drawing.Point(220, 90)
        Me.PictureBoxField670.Name = "PictureBoxField670"
        Me.PictureBoxField670.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField670.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField670.TabIndex = 2510
        Me.PictureBoxField670.TabStop = False
        '
        'PictureBoxField671
        '
        Me.PictureBoxField671.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField671.Location = New System.Drawing.Point(220, 100)
        Me.PictureBoxField671.Name = "PictureBoxField671"
        Me.PictureBoxField671.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField671.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField671.TabIndex = 2511
        Me.PictureBoxField671.TabStop = False
        '
        'PictureBoxField672
        '
        Me.PictureBoxField672.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField672.Location = New System.Drawing.Point(220, 110)
        Me.PictureBoxField672.Name = "PictureBoxField672"
        Me.PictureBoxField672.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField672.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField672.TabIndex = 2512
        Me.PictureBoxField672.TabStop = False
        '
        'PictureBoxField673
        '
        Me.PictureBoxField673.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField673.Location = New System.Drawing.Point(220, 120)
        Me.PictureBoxField673.Name = "PictureBoxField673"
        Me.PictureBoxField673.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField673.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField673.TabIndex = 2513
        Me.PictureBoxField673.TabStop = False
        '
        'PictureBoxField674
        '
        Me.PictureBoxField674.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField674.Location = New System.Drawing.Point(220, 130)
        Me.PictureBoxField674.Name = "PictureBoxField674"
        Me.PictureBoxField674.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField674.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField674.TabIndex = 2514
        Me.PictureBoxField674.TabStop = False
        '
        'PictureBoxField675
        '
        Me.PictureBoxField675.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField675.Location = New System.Drawing.Point(220, 140)
        Me.PictureBoxField675.Name = "PictureBoxField675"
        Me.PictureBoxField675.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField675.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField675.TabIndex = 2515
        Me.PictureBoxField675.TabStop = False
        '
        'PictureBoxField676
        '
        Me.PictureBoxField676.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField676.Location = New System.Drawing.Point(220, 150)
        Me.PictureBoxField676.Name = "PictureBoxField676"
        Me.PictureBoxField676.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField676.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField676.TabIndex = 2516
        Me.PictureBoxField676.TabStop = False
        '
        'PictureBoxField677
        '
        Me.PictureBoxField677.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField677.Location = New System.Drawing.Point(220, 160)
        Me.PictureBoxField677.Name = "PictureBoxField677"
        Me.PictureBoxField677.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField677.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField677.TabIndex = 2517
        Me.PictureBoxField677.TabStop = False
        '
        'PictureBoxField678
        '
        Me.PictureBoxField678.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField678.Location = New System.Drawing.Point(220, 170)
        Me.PictureBoxField678.Name = "PictureBoxField678"
        Me.PictureBoxField678.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField678.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField678.TabIndex = 2518
        Me.PictureBoxField678.TabStop = False
        '
        'PictureBoxField679
        '
        Me.PictureBoxField679.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField679.Location = New System.Drawing.Point(220, 180)
        Me.PictureBoxField679.Name = "PictureBoxField679"
        Me.PictureBoxField679.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField679.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField679.TabIndex = 2519
        Me.PictureBoxField679.TabStop = False
        '
        'PictureBoxField680
        '
        Me.PictureBoxField680.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField680.Location = New System.Drawing.Point(220, 190)
        Me.PictureBoxField680.Name = "PictureBoxField680"
        Me.PictureBoxField680.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField680.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField680.TabIndex = 2520
        Me.PictureBoxField680.TabStop = False
        '
        'PictureBoxField681
        '
        Me.PictureBoxField681.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField681.Location = New System.Drawing.Point(220, 200)
        Me.PictureBoxField681.Name = "PictureBoxField681"
        Me.PictureBoxField681.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField681.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField681.TabIndex = 2521
        Me.PictureBoxField681.TabStop = False
        '
        'PictureBoxField682
        '
        Me.PictureBoxField682.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField682.Location = New System.Drawing.Point(220, 210)
        Me.PictureBoxField682.Name = "PictureBoxField682"
        Me.PictureBoxField682.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField682.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField682.TabIndex = 2522
        Me.PictureBoxField682.TabStop = False
        '
        'PictureBoxField683
        '
        Me.PictureBoxField683.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField683.Location = New System.Drawing.Point(220, 220)
        Me.PictureBoxField683.Name = "PictureBoxField683"
        Me.PictureBoxField683.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField683.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField683.TabIndex = 2523
        Me.PictureBoxField683.TabStop = False
        '
        'PictureBoxField684
        '
        Me.PictureBoxField684.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField684.Location = New System.Drawing.Point(220, 230)
        Me.PictureBoxField684.Name = "PictureBoxField684"
        Me.PictureBoxField684.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField684.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField684.TabIndex = 2524
        Me.PictureBoxField684.TabStop = False
        '
        'PictureBoxField685
        '
        Me.PictureBoxField685.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField685.Location = New System.Drawing.Point(220, 240)
        Me.PictureBoxField685.Name = "PictureBoxField685"
        Me.PictureBoxField685.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField685.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField685.TabIndex = 2525
        Me.PictureBoxField685.TabStop = False
        '
        'PictureBoxField686
        '
        Me.PictureBoxField686.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField686.Location = New System.Drawing.Point(220, 250)
        Me.PictureBoxField686.Name = "PictureBoxField686"
        Me.PictureBoxField686.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField686.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField686.TabIndex = 2526
        Me.PictureBoxField686.TabStop = False
        '
        'PictureBoxField687
        '
        Me.PictureBoxField687.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField687.Location = New System.Drawing.Point(220, 260)
        Me.PictureBoxField687.Name = "PictureBoxField687"
        Me.PictureBoxField687.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField687.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField687.TabIndex = 2527
        Me.PictureBoxField687.TabStop = False
        '
        'PictureBoxField688
        '
        Me.PictureBoxField688.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField688.Location = New System.Drawing.Point(220, 270)
        Me.PictureBoxField688.Name = "PictureBoxField688"
        Me.PictureBoxField688.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField688.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField688.TabIndex = 2528
        Me.PictureBoxField688.TabStop = False
        '
        'PictureBoxField689
        '
        Me.PictureBoxField689.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField689.Location = New System.Drawing.Point(220, 280)
        Me.PictureBoxField689.Name = "PictureBoxField689"
        Me.PictureBoxField689.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField689.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField689.TabIndex = 2529
        Me.PictureBoxField689.TabStop = False
        '
        'PictureBoxField690
        '
        Me.PictureBoxField690.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField690.Location = New System.Drawing.Point(220, 290)
        Me.PictureBoxField690.Name = "PictureBoxField690"
        Me.PictureBoxField690.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField690.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField690.TabIndex = 2530
        Me.PictureBoxField690.TabStop = False
        '
        'PictureBoxField691
        '
        Me.PictureBoxField691.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField691.Location = New System.Drawing.Point(230, 0)
        Me.PictureBoxField691.Name = "PictureBoxField691"
        Me.PictureBoxField691.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField691.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField691.TabIndex = 2531
        Me.PictureBoxField691.TabStop = False
        '
        'PictureBoxField692
        '
        Me.PictureBoxField692.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField692.Location = New System.Drawing.Point(230, 10)
        Me.PictureBoxField692.Name = "PictureBoxField692"
        Me.PictureBoxField692.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField692.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField692.TabIndex = 2532
        Me.PictureBoxField692.TabStop = False
        '
        'PictureBoxField693
        '
        Me.PictureBoxField693.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField693.Location = New System.Drawing.Point(230, 20)
        Me.PictureBoxField693.Name = "PictureBoxField693"
        Me.PictureBoxField693.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField693.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField693.TabIndex = 2533
        Me.PictureBoxField693.TabStop = False
        '
        'PictureBoxField694
        '
        Me.PictureBoxField694.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField694.Location = New System.Drawing.Point(230, 30)
        Me.PictureBoxField694.Name = "PictureBoxField694"
        Me.PictureBoxField694.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField694.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField694.TabIndex = 2534
        Me.PictureBoxField694.TabStop = False
        '
        'PictureBoxField695
        '
        Me.PictureBoxField695.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField695.Location = New System.Drawing.Point(230, 40)
        Me.PictureBoxField695.Name = "PictureBoxField695"
        Me.PictureBoxField695.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField695.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField695.TabIndex = 2535
        Me.PictureBoxField695.TabStop = False
        '
        'PictureBoxField696
        '
        Me.PictureBoxField696.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField696.Location = New System.Drawing.Point(230, 50)
        Me.PictureBoxField696.Name = "PictureBoxField696"
        Me.PictureBoxField696.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField696.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField696.TabIndex = 2536
        Me.PictureBoxField696.TabStop = False
        '
        'PictureBoxField697
        '
        Me.PictureBoxField697.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField697.Location = New System.Drawing.Point(230, 60)
        Me.PictureBoxField697.Name = "PictureBoxField697"
        Me.PictureBoxField697.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField697.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField697.TabIndex = 2537
        Me.PictureBoxField697.TabStop = False
        '
        'PictureBoxField698
        '
        Me.PictureBoxField698.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField698.Location = New System.Drawing.Point(230, 70)
        Me.PictureBoxField698.Name = "PictureBoxField698"
        Me.PictureBoxField698.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField698.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField698.TabIndex = 2538
        Me.PictureBoxField698.TabStop = False
        '
        'PictureBoxField699
        '
        Me.PictureBoxField699.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField699.Location = New System.Drawing.Point(230, 80)
        Me.PictureBoxField699.Name = "PictureBoxField699"
        Me.PictureBoxField699.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField699.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField699.TabIndex = 2539
        Me.PictureBoxField699.TabStop = False
        '
        'PictureBoxField700
        '
        Me.PictureBoxField700.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField700.Location = New System.Drawing.Point(230, 90)
        Me.PictureBoxField700.Name = "PictureBoxField700"
        Me.PictureBoxField700.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField700.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField700.TabIndex = 2540
        Me.PictureBoxField700.TabStop = False
        '
        'PictureBoxField701
        '
        Me.PictureBoxField701.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField701.Location = New System.Drawing.Point(230, 100)
        Me.PictureBoxField701.Name = "PictureBoxField701"
        Me.PictureBoxField701.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField701.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField701.TabIndex = 2541
        Me.PictureBoxField701.TabStop = False
        '
        'PictureBoxField702
        '
        Me.PictureBoxField702.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField702.Location = New System.Drawing.Point(230, 110)
        Me.PictureBoxField702.Name = "PictureBoxField702"
        Me.PictureBoxField702.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField702.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField702.TabIndex = 2542
        Me.PictureBoxField702.TabStop = False
        '
        'PictureBoxField703
        '
        Me.PictureBoxField703.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField703.Location = New System.Drawing.Point(230, 120)
        Me.PictureBoxField703.Name = "PictureBoxField703"
        Me.PictureBoxField703.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField703.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField703.TabIndex = 2543
        Me.PictureBoxField703.TabStop = False
        '
        'PictureBoxField704
        '
        Me.PictureBoxField704.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField704.Location = New System.Drawing.Point(230, 130)
        Me.PictureBoxField704.Name = "PictureBoxField704"
        Me.PictureBoxField704.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField704.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField704.TabIndex = 2544
        Me.PictureBoxField704.TabStop = False
        '
        'PictureBoxField705
        '
        Me.PictureBoxField705.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField705.Location = New System.Drawing.Point(230, 140)
        Me.PictureBoxField705.Name = "PictureBoxField705"
        Me.PictureBoxField705.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField705.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField705.TabIndex = 2545
        Me.PictureBoxField705.TabStop = False
        '
        'PictureBoxField706
        '
        Me.PictureBoxField706.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField706.Location = New System.Drawing.Point(230, 150)
        Me.PictureBoxField706.Name = "PictureBoxField706"
        Me.PictureBoxField706.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField706.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField706.TabIndex = 2546
        Me.PictureBoxField706.TabStop = False
        '
        'PictureBoxField707
        '
        Me.PictureBoxField707.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField707.Location = New System.Drawing.Point(230, 160)
        Me.PictureBoxField707.Name = "PictureBoxField707"
        Me.PictureBoxField707.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField707.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField707.TabIndex = 2547
        Me.PictureBoxField707.TabStop = False
        '
        'PictureBoxField708
        '
        Me.PictureBoxField708.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField708.Location = New System.Drawing.Point(230, 170)
        Me.PictureBoxField708.Name = "PictureBoxField708"
        Me.PictureBoxField708.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField708.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField708.TabIndex = 2548
        Me.PictureBoxField708.TabStop = False
        '
        'PictureBoxField709
        '
        Me.PictureBoxField709.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField709.Location = New System.Drawing.Point(230, 180)
        Me.PictureBoxField709.Name = "PictureBoxField709"
        Me.PictureBoxField709.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField709.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField709.TabIndex = 2549
        Me.PictureBoxField709.TabStop = False
        '
        'PictureBoxField710
        '
        Me.PictureBoxField710.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField710.Location = New System.Drawing.Point(230, 190)
        Me.PictureBoxField710.Name = "PictureBoxField710"
        Me.PictureBoxField710.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField710.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField710.TabIndex = 2550
        Me.PictureBoxField710.TabStop = False
        '
        'PictureBoxField711
        '
        Me.PictureBoxField711.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField711.Location = New System.Drawing.Point(230, 200)
        Me.PictureBoxField711.Name = "PictureBoxField711"
        Me.PictureBoxField711.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField711.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField711.TabIndex = 2551
        Me.PictureBoxField711.TabStop = False
        '
        'PictureBoxField712
        '
        Me.PictureBoxField712.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField712.Location = New System.Drawing.Point(230, 210)
        Me.PictureBoxField712.Name = "PictureBoxField712"
        Me.PictureBoxField712.Size = New System.Drawing.Size(10, 10)
    End Sub

End Class
