Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'PictureBoxField500
        '
        Me.PictureBoxField500.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField500.TabIndex = 2340
        Me.PictureBoxField500.TabStop = False
        '
        'PictureBoxField501
        '
        Me.PictureBoxField501.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField501.Location = New System.Drawing.Point(160, 200)
        Me.PictureBoxField501.Name = "PictureBoxField501"
        Me.PictureBoxField501.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField501.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField501.TabIndex = 2341
        Me.PictureBoxField501.TabStop = False
        '
        'PictureBoxField502
        '
        Me.PictureBoxField502.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField502.Location = New System.Drawing.Point(160, 210)
        Me.PictureBoxField502.Name = "PictureBoxField502"
        Me.PictureBoxField502.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField502.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField502.TabIndex = 2342
        Me.PictureBoxField502.TabStop = False
        '
        'PictureBoxField503
        '
        Me.PictureBoxField503.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField503.Location = New System.Drawing.Point(160, 220)
        Me.PictureBoxField503.Name = "PictureBoxField503"
        Me.PictureBoxField503.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField503.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField503.TabIndex = 2343
        Me.PictureBoxField503.TabStop = False
        '
        'PictureBoxField504
        '
        Me.PictureBoxField504.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField504.Location = New System.Drawing.Point(160, 230)
        Me.PictureBoxField504.Name = "PictureBoxField504"
        Me.PictureBoxField504.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField504.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField504.TabIndex = 2344
        Me.PictureBoxField504.TabStop = False
        '
        'PictureBoxField505
        '
        Me.PictureBoxField505.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField505.Location = New System.Drawing.Point(160, 240)
        Me.PictureBoxField505.Name = "PictureBoxField505"
        Me.PictureBoxField505.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField505.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField505.TabIndex = 2345
        Me.PictureBoxField505.TabStop = False
        '
        'PictureBoxField506
        '
        Me.PictureBoxField506.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField506.Location = New System.Drawing.Point(160, 250)
        Me.PictureBoxField506.Name = "PictureBoxField506"
        Me.PictureBoxField506.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField506.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField506.TabIndex = 2346
        Me.PictureBoxField506.TabStop = False
        '
        'PictureBoxField507
        '
        Me.PictureBoxField507.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField507.Location = New System.Drawing.Point(160, 260)
        Me.PictureBoxField507.Name = "PictureBoxField507"
        Me.PictureBoxField507.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField507.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField507.TabIndex = 2347
        Me.PictureBoxField507.TabStop = False
        '
        'PictureBoxField508
        '
        Me.PictureBoxField508.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField508.Location = New System.Drawing.Point(160, 270)
        Me.PictureBoxField508.Name = "PictureBoxField508"
        Me.PictureBoxField508.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField508.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField508.TabIndex = 2348
        Me.PictureBoxField508.TabStop = False
        '
        'PictureBoxField509
        '
        Me.PictureBoxField509.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField509.Location = New System.Drawing.Point(160, 280)
        Me.PictureBoxField509.Name = "PictureBoxField509"
        Me.PictureBoxField509.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField509.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField509.TabIndex = 2349
        Me.PictureBoxField509.TabStop = False
        '
        'PictureBoxField510
        '
        Me.PictureBoxField510.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField510.Location = New System.Drawing.Point(160, 290)
        Me.PictureBoxField510.Name = "PictureBoxField510"
        Me.PictureBoxField510.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField510.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField510.TabIndex = 2350
        Me.PictureBoxField510.TabStop = False
        '
        'PictureBoxField511
        '
        Me.PictureBoxField511.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField511.Location = New System.Drawing.Point(170, 0)
        Me.PictureBoxField511.Name = "PictureBoxField511"
        Me.PictureBoxField511.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField511.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField511.TabIndex = 2351
        Me.PictureBoxField511.TabStop = False
        '
        'PictureBoxField512
        '
        Me.PictureBoxField512.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField512.Location = New System.Drawing.Point(170, 10)
        Me.PictureBoxField512.Name = "PictureBoxField512"
        Me.PictureBoxField512.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField512.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField512.TabIndex = 2352
        Me.PictureBoxField512.TabStop = False
        '
        'PictureBoxField513
        '
        Me.PictureBoxField513.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField513.Location = New System.Drawing.Point(170, 20)
        Me.PictureBoxField513.Name = "PictureBoxField513"
        Me.PictureBoxField513.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField513.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField513.TabIndex = 2353
        Me.PictureBoxField513.TabStop = False
        '
        'PictureBoxField514
        '
        Me.PictureBoxField514.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField514.Location = New System.Drawing.Point(170, 30)
        Me.PictureBoxField514.Name = "PictureBoxField514"
        Me.PictureBoxField514.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField514.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField514.TabIndex = 2354
        Me.PictureBoxField514.TabStop = False
        '
        'PictureBoxField515
        '
        Me.PictureBoxField515.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField515.Location = New System.Drawing.Point(170, 40)
        Me.PictureBoxField515.Name = "PictureBoxField515"
        Me.PictureBoxField515.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField515.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField515.TabIndex = 2355
        Me.PictureBoxField515.TabStop = False
        '
        'PictureBoxField516
        '
        Me.PictureBoxField516.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField516.Location = New System.Drawing.Point(170, 50)
        Me.PictureBoxField516.Name = "PictureBoxField516"
        Me.PictureBoxField516.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField516.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField516.TabIndex = 2356
        Me.PictureBoxField516.TabStop = False
        '
        'PictureBoxField517
        '
        Me.PictureBoxField517.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField517.Location = New System.Drawing.Point(170, 60)
        Me.PictureBoxField517.Name = "PictureBoxField517"
        Me.PictureBoxField517.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField517.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField517.TabIndex = 2357
        Me.PictureBoxField517.TabStop = False
        '
        'PictureBoxField518
        '
        Me.PictureBoxField518.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField518.Location = New System.Drawing.Point(170, 70)
        Me.PictureBoxField518.Name = "PictureBoxField518"
        Me.PictureBoxField518.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField518.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField518.TabIndex = 2358
        Me.PictureBoxField518.TabStop = False
        '
        'PictureBoxField519
        '
        Me.PictureBoxField519.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField519.Location = New System.Drawing.Point(170, 80)
        Me.PictureBoxField519.Name = "PictureBoxField519"
        Me.PictureBoxField519.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField519.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField519.TabIndex = 2359
        Me.PictureBoxField519.TabStop = False
        '
        'PictureBoxField520
        '
        Me.PictureBoxField520.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField520.Location = New System.Drawing.Point(170, 90)
        Me.PictureBoxField520.Name = "PictureBoxField520"
        Me.PictureBoxField520.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField520.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField520.TabIndex = 2360
        Me.PictureBoxField520.TabStop = False
        '
        'PictureBoxField521
        '
        Me.PictureBoxField521.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField521.Location = New System.Drawing.Point(170, 100)
        Me.PictureBoxField521.Name = "PictureBoxField521"
        Me.PictureBoxField521.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField521.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField521.TabIndex = 2361
        Me.PictureBoxField521.TabStop = False
        '
        'PictureBoxField522
        '
        Me.PictureBoxField522.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField522.Location = New System.Drawing.Point(170, 110)
        Me.PictureBoxField522.Name = "PictureBoxField522"
        Me.PictureBoxField522.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField522.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField522.TabIndex = 2362
        Me.PictureBoxField522.TabStop = False
        '
        'PictureBoxField523
        '
        Me.PictureBoxField523.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField523.Location = New System.Drawing.Point(170, 120)
        Me.PictureBoxField523.Name = "PictureBoxField523"
        Me.PictureBoxField523.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField523.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField523.TabIndex = 2363
        Me.PictureBoxField523.TabStop = False
        '
        'PictureBoxField524
        '
        Me.PictureBoxField524.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField524.Location = New System.Drawing.Point(170, 130)
        Me.PictureBoxField524.Name = "PictureBoxField524"
        Me.PictureBoxField524.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField524.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField524.TabIndex = 2364
        Me.PictureBoxField524.TabStop = False
        '
        'PictureBoxField525
        '
        Me.PictureBoxField525.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField525.Location = New System.Drawing.Point(170, 140)
        Me.PictureBoxField525.Name = "PictureBoxField525"
        Me.PictureBoxField525.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField525.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField525.TabIndex = 2365
        Me.PictureBoxField525.TabStop = False
        '
        'PictureBoxField526
        '
        Me.PictureBoxField526.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField526.Location = New System.Drawing.Point(170, 150)
        Me.PictureBoxField526.Name = "PictureBoxField526"
        Me.PictureBoxField526.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField526.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField526.TabIndex = 2366
        Me.PictureBoxField526.TabStop = False
        '
        'PictureBoxField527
        '
        Me.PictureBoxField527.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField527.Location = New System.Drawing.Point(170, 160)
        Me.PictureBoxField527.Name = "PictureBoxField527"
        Me.PictureBoxField527.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField527.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField527.TabIndex = 2367
        Me.PictureBoxField527.TabStop = False
        '
        'PictureBoxField528
        '
        Me.PictureBoxField528.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField528.Location = New System.Drawing.Point(170, 170)
        Me.PictureBoxField528.Name = "PictureBoxField528"
        Me.PictureBoxField528.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField528.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField528.TabIndex = 2368
        Me.PictureBoxField528.TabStop = False
        '
        'PictureBoxField529
        '
        Me.PictureBoxField529.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField529.Location = New System.Drawing.Point(170, 180)
        Me.PictureBoxField529.Name = "PictureBoxField529"
        Me.PictureBoxField529.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField529.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField529.TabIndex = 2369
        Me.PictureBoxField529.TabStop = False
        '
        'PictureBoxField530
        '
        Me.PictureBoxField530.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField530.Location = New System.Drawing.Point(170, 190)
        Me.PictureBoxField530.Name = "PictureBoxField530"
        Me.PictureBoxField530.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField530.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField530.TabIndex = 2370
        Me.PictureBoxField530.TabStop = False
        '
        'PictureBoxField531
        '
        Me.PictureBoxField531.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField531.Location = New System.Drawing.Point(170, 200)
        Me.PictureBoxField531.Name = "PictureBoxField531"
        Me.PictureBoxField531.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField531.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField531.TabIndex = 2371
        Me.PictureBoxField531.TabStop = False
        '
        'PictureBoxField532
        '
        Me.PictureBoxField532.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField532.Location = New System.Drawing.Point(170, 210)
        Me.PictureBoxField532.Name = "PictureBoxField532"
        Me.PictureBoxField532.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField532.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField532.TabIndex = 2372
        Me.PictureBoxField532.TabStop = False
        '
        'PictureBoxField533
        '
        Me.PictureBoxField533.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField533.Location = New System.Drawing.Point(170, 220)
        Me.PictureBoxField533.Name = "PictureBoxField533"
        Me.PictureBoxField533.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField533.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField533.TabIndex = 2373
        Me.PictureBoxField533.TabStop = False
        '
        'PictureBoxField534
        '
        Me.PictureBoxField534.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField534.Location = New System.Drawing.Point(170, 230)
        Me.PictureBoxField534.Name = "PictureBoxField534"
        Me.PictureBoxField534.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField534.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField534.TabIndex = 2374
        Me.PictureBoxField534.TabStop = False
        '
        'PictureBoxField535
        '
        Me.PictureBoxField535.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField535.Location = New System.Drawing.Point(170, 240)
        Me.PictureBoxField535.Name = "PictureBoxField535"
        Me.PictureBoxField535.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField535.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField535.TabIndex = 2375
        Me.PictureBoxField535.TabStop = False
        '
        'PictureBoxField536
        '
        Me.PictureBoxField536.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField536.Location = New System.Drawing.Point(170, 250)
        Me.PictureBoxField536.Name = "PictureBoxField536"
        Me.PictureBoxField536.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField536.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField536.TabIndex = 2376
        Me.PictureBoxField536.TabStop = False
        '
        'PictureBoxField537
        '
        Me.PictureBoxField537.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField537.Location = New System.Drawing.Point(170, 260)
        Me.PictureBoxField537.Name = "PictureBoxField537"
        Me.PictureBoxField537.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField537.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField537.TabIndex = 2377
        Me.PictureBoxField537.TabStop = False
        '
        'PictureBoxField538
        '
        Me.PictureBoxField538.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField538.Location = New System.Drawing.Point(170, 270)
        Me.PictureBoxField538.Name = "PictureBoxField538"
        Me.PictureBoxField538.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField538.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField538.TabIndex = 2378
        Me.PictureBoxField538.TabStop = False
        '
        'PictureBoxField539
        '
        Me.PictureBoxField539.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField539.Location = New System.Drawing.Point(170, 280)
        Me.PictureBoxField539.Name = "PictureBoxField539"
        Me.PictureBoxField539.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField539.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField539.TabIndex = 2379
        Me.PictureBoxField539.TabStop = False
        '
        'PictureBoxField540
        '
        Me.PictureBoxField540.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField540.Location = New System.Drawing.Point(170, 290)
        Me.PictureBoxField540.Name = "PictureBoxField540"
        Me.PictureBoxField540.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField540.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField540.TabIndex = 2380
        Me.PictureBoxField540.TabStop = False
        '
        'PictureBoxField541
        '
        Me.PictureBoxField541.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField541.Location = New System.Drawing.Point(180, 0)
        Me.PictureBoxField541.Name = "PictureBoxField541"
        Me.PictureBoxField541.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField541.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField541.TabIndex = 2381
        Me.PictureBoxField541.TabStop = False
        '
        'PictureBoxField542
        '
        Me.PictureBoxField542.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField542.Location = New System.Drawing.Point(180, 10)
        Me.PictureBoxField542.Name = "PictureBoxField542"
        Me.PictureBoxField542.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField542.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField542.TabIndex = 2382
        Me.PictureBoxField542.TabStop = False
        '
        'PictureBoxField543
        '
        Me.PictureBoxField543.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField543.Location = New System.Drawing.Point(180, 20)
        Me.PictureBoxField543.Name = "PictureBoxField543"
        Me.PictureBoxField543.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField543.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField543.TabIndex = 2383
        Me.PictureBoxField543.TabStop = False
        '
        'PictureBoxField544
        '
        Me.PictureBoxField544.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField544.Location = New System.Drawing.Point(180, 30)
        Me.PictureBoxField544.Name = "PictureBoxField544"
        Me.PictureBoxField544.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField544.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField544.TabIndex = 2384
        Me.PictureBoxField544.TabStop = False
        '
        'PictureBoxField545
        '
        Me.PictureBoxField545.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField545.Location = New System.Drawing.Point(180, 40)
        Me.PictureBoxField545.Name = "PictureBoxField545"
        Me.PictureBoxField545.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField545.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField545.TabIndex = 2385
        Me.PictureBoxField545.TabStop = False
        '
        'PictureBoxField546
        '
        Me.PictureBoxField546.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField546.Location = New System.Drawing.Point(180, 50)
        Me.PictureBoxField546.Name = "PictureBoxField546"
        Me.PictureBoxField546.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField546.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField546.TabIndex = 2386
        Me.PictureBoxField546.TabStop = False
        '
        'PictureBoxField547
        '
        Me.PictureBoxField547.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField547.Location = New System.Drawing.Point(180, 60)
        Me.PictureBoxField547.Name = "PictureBoxField547"
        Me.PictureBoxField547.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField547.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField547.TabIndex = 2387
        Me.PictureBoxField547.TabStop = False
        '
        'PictureBoxField548
        '
        Me.PictureBoxField548.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField548.Location = New System.Drawing.Point(180, 70)
        Me.PictureBoxField548.Name = "PictureBoxField548"
        Me.PictureBoxField548.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField548.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField548.TabIndex = 2388
        Me.PictureBoxField548.TabStop = False
        '
        'PictureBoxField549
        '
        Me.PictureBoxField549.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField549.Location = New System.Drawing.Point(180, 80)
        Me.PictureBoxField549.Name = "PictureBoxField549"
        Me.PictureBoxField549.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField549.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField549.TabIndex = 2389
        Me.PictureBoxField549.TabStop = False
        '
        'PictureBoxField550
        '
        Me.PictureBoxField550.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField550.Location = New System.Drawing.Point(180, 90)
        Me.PictureBoxField550.Name = "PictureBoxField550"
        Me.PictureBoxField550.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField550.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField550.TabIndex = 2390
        Me.PictureBoxField550.TabStop = False
        '
        'PictureBoxField551
        '
        Me.PictureBoxField551.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField551.Location = New System.Drawing.Point(180, 100)
        Me.PictureBoxField551.Name = "PictureBoxField551"
        Me.PictureBoxField551.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField551.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField551.TabIndex = 2391
        Me.PictureBoxField551.TabStop = False
        '
        'PictureBoxField552
        '
        Me.PictureBoxField552.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField552.Location = New System.Drawing.Point(180, 110)
        Me.PictureBoxField552.Name = "PictureBoxField552"
        Me.PictureBoxField552.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField552.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField552.TabIndex = 2392
        Me.PictureBoxField552.TabStop = False
        '
        'PictureBoxField553
        '
        Me.PictureBoxField553.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField553.Location = New System.Drawing.Point(180, 120)
        Me.PictureBoxField553.Name = "PictureBoxField553"
        Me.PictureBoxField553.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField553.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField553.TabIndex = 2393
        Me.PictureBoxField553.TabStop = False
        '
        'PictureBoxField554
        '
        Me.PictureBoxField554.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField554.Location = New System.Drawing.Point(180, 130)
        Me.PictureBoxField554.Name = "PictureBoxField554"
        Me.PictureBoxField554.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField554.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField554.TabIndex = 2394
        Me.PictureBoxField554.TabStop = False
        '
        'PictureBoxField555
        '
        Me.PictureBoxField555.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField555.Location = New System.Drawing.Point(180, 140)
        Me.PictureBoxField555.Name = "PictureBoxField555"
        Me.PictureBoxField555.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField555.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField555.TabIndex = 2395
        Me.PictureBoxField555.TabStop = False
        '
        'PictureBoxField556
        '
        Me.PictureBoxField556.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField556.Location = New System.Drawing.Point(180, 150)
        Me.PictureBoxField556.Name = "PictureBoxField556"
        Me.PictureBoxField556.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField556.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField556.TabIndex = 2396
        Me.PictureBoxField556.TabStop = False
        '
        'PictureBoxField557
        '
        Me.PictureBoxField557.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField557.Location = New System.Drawing.Point(180, 160)
        Me.PictureBoxField557.Name = "PictureBoxField557"
        Me.PictureBoxField557.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField557.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField557.TabIndex = 2397
        Me.PictureBoxField557.TabStop = False
        '
        'PictureBoxField558
        '
        Me.PictureBoxField558.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField558.Location = New System.Drawing.Point(180, 170)
        Me.PictureBoxField558.Name = "PictureBoxField558"
        Me.PictureBoxField558.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField558.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField558.TabIndex = 2398
        Me.PictureBoxField558.TabStop = False
        '
        'PictureBoxField559
        '
        Me.PictureBoxField559.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField559.Location = New System.Drawing.Point(180, 180)
        Me.PictureBoxField559.Name = "PictureBoxField559"
        Me.PictureBoxField559.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField559.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField559.TabIndex = 2399
        Me.PictureBoxField559.TabStop = False
        '
        'PictureBoxField560
        '
        Me.PictureBoxField560.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField560.Location = New System.Drawing.Point(180, 190)
        Me.PictureBoxField560.Name = "PictureBoxField560"
        Me.PictureBoxField560.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField560.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField560.TabIndex = 2400
        Me.PictureBoxField560.TabStop = False
        '
        'PictureBoxField561
        '
        Me.PictureBoxField561.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField561.Location = New System.Drawing.Point(180, 200)
        Me.PictureBoxField561.Name = "PictureBoxField561"
        Me.PictureBoxField561.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField561.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField561.TabIndex = 2401
        Me.PictureBoxField561.TabStop = False
        '
        'PictureBoxField562
        '
        Me.PictureBoxField562.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField562.Location = New System.Drawing.Point(180, 210)
        Me.PictureBoxField562.Name = "PictureBoxField562"
        Me.PictureBoxField562.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField562.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField562.TabIndex = 2402
        Me.PictureBoxField562.TabStop = False
        '
        'PictureBoxField563
        '
        Me.PictureBoxField563.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField563.Location = New System.Drawing.Point(180, 220)
        Me.PictureBoxField563.Name = "PictureBoxField563"
        Me.PictureBoxField563.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField563.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField563.TabIndex = 2403
        Me.PictureBoxField563.TabStop = False
        '
        'PictureBoxField564
        '
        Me.PictureBoxField564.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField564.Location = New System.Drawing.Point(180, 230)
        Me.PictureBoxField564.Name = "PictureBoxField564"
        Me.PictureBoxField564.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField564.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField564.TabIndex = 2404
        Me.PictureBoxField564.TabStop = False
        '
        'PictureBoxField565
        '
        Me.PictureBoxField565.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField565.Location = New System.Drawing.Point(180, 240)
        Me.PictureBoxField565.Name = "PictureBoxField565"
        Me.PictureBoxField565.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField565.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField565.TabIndex = 2405
        Me.PictureBoxField565.TabStop = False
        '
        'PictureBoxField566
        '
        Me.PictureBoxField566.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField566.Location = New System.Drawing.Point(180, 250)
        Me.PictureBoxField566.Name = "PictureBoxField566"
        Me.PictureBoxField566.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField566.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField566.TabIndex = 2406
        Me.PictureBoxField566.TabStop = False
        '
        'PictureBoxField567
        '
        Me.PictureBoxField567.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField567.Location = New System.Drawing.Point(180, 260)
        Me.PictureBoxField567.Name = "PictureBoxField567"
        Me.PictureBoxField567.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField567.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField567.TabIndex = 2407
        Me.PictureBoxField567.TabStop = False
        '
        'PictureBoxField568
        '
        Me.PictureBoxField568.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField568.Location = New System.Drawing.Point(180, 270)
        Me.PictureBoxField568.Name = "PictureBoxField568"
        Me.PictureBoxField568.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField568.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField568.TabIndex = 2408
        Me.PictureBoxField568.TabStop = False
        '
        'PictureBoxField569
        '
        Me.PictureBoxField569.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField569.Location = New System.Drawing.Point(180, 280)
        Me.PictureBoxField569.Name = "PictureBoxField569"
        Me.PictureBoxField569.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField569.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField569.TabIndex = 2409
        Me.PictureBoxField569.TabStop = False
        '
        'PictureBoxField570
        '
        Me.PictureBoxField570.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField570.Location = New System.Drawing.Point(180, 290)
        Me.PictureBoxField570.Name = "PictureBoxField570"
        Me.PictureBoxField570.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField570.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField570.TabIndex = 2410
        Me.PictureBoxField570.TabStop = False
        '
        'PictureBoxField571
        '
        Me.PictureBoxField571.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField571.Location = New System.Drawing.Point(190, 0)
        Me.PictureBoxField571.Name = "PictureBoxField571"
        Me.PictureBoxField571.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField571.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField571.TabIndex = 2411
        Me.PictureBoxField571.TabStop = False
        '
        'PictureBoxField572
        '
        Me.PictureBoxField572.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField572.Location = New System.Drawing.Point(190, 10)
        Me.PictureBoxField572.Name = "PictureBoxField572"
        Me.PictureBoxField572.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField572.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField572.TabIndex = 2412
        Me.PictureBoxField572.TabStop = False
        '
        'PictureBoxField573
        '
        Me.PictureBoxField573.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField573.Location = New System.Drawing.Point(190, 20)
        Me.PictureBoxField573.Name = "PictureBoxField573"
        Me.PictureBoxField573.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField573.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField573.TabIndex = 2413
        Me.PictureBoxField573.TabStop = False
        '
        'PictureBoxField574
        '
        Me.PictureBoxField574.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField574.Location = New System.Drawing.Point(190, 30)
        Me.PictureBoxField574.Name = "PictureBoxField574"
        Me.PictureBoxField574.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField574.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField574.TabIndex = 2414
        Me.PictureBoxField574.TabStop = False
        '
        'PictureBoxField575
        '
        Me.PictureBoxField575.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField575.Location = New System.Drawing.Point(190, 40)
        Me.PictureBoxField575.Name = "PictureBoxField575"
        Me.PictureBoxField575.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField575.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField575.TabIndex = 2415
        Me.PictureBoxField575.TabStop = False
        '
        'PictureBoxField576
        '
        Me.PictureBoxField576.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField576.Location = New System.Drawing.Point(190, 50)
        Me.PictureBoxField576.Name = "PictureBoxField576"
        Me.PictureBoxField576.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField576.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField576.TabIndex = 2416
        Me.PictureBoxField576.TabStop = False
        '
        'PictureBoxField577
        '
        Me.PictureBoxField577.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField577.Location = New System.Drawing.Point(190, 60)
        Me.PictureBoxField577.Name = "PictureBoxField577"
        Me.PictureBoxField577.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField577.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField577.TabIndex = 2417
        Me.PictureBoxField577.TabStop = False
        '
        'PictureBoxField578
        '
        Me.PictureBoxField578.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField578.Location = New System.Drawing.Point(190, 70)
        Me.PictureBoxField578.Name = "PictureBoxField578"
        Me.PictureBoxField578.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField578.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField578.TabIndex = 2418
        Me.PictureBoxField578.TabStop = False
        '
        'PictureBoxField579
        '
        Me.PictureBoxField579.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField579.Location = New System.Drawing.Point(190, 80)
        Me.PictureBoxField579.Name = "PictureBoxField579"
        Me.PictureBoxField579.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField579.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField579.TabIndex = 2419
        Me.PictureBoxField579.TabStop = False
        '
        'PictureBoxField580
        '
        Me.PictureBoxField580.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField580.Location = New System.Drawing.Point(190, 90)
        Me.PictureBoxField580.Name = "PictureBoxField580"
        Me.PictureBoxField580.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField580.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField580.TabIndex = 2420
        Me.PictureBoxField580.TabStop = False
        '
        'PictureBoxField581
        '
        Me.PictureBoxField581.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField581.Location = New System.Drawing.Point(190, 100)
        Me.PictureBoxField581.Name = "PictureBoxField581"
        Me.PictureBoxField581.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField581.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField581.TabIndex = 2421
        Me.PictureBoxField581.TabStop = False
        '
        'PictureBoxField582
        '
        Me.PictureBoxField582.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField582.Location = New System.Drawing.Point(190, 110)
        Me.PictureBoxField582.Name = "PictureBoxField582"
        Me.PictureBoxField582.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField582.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField582.TabIndex = 2422
        Me.PictureBoxField582.TabStop = False
        '
        'PictureBoxField583
        '
        Me.PictureBoxField583.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField583.Location = New System.Drawing.Point(190, 120)
        Me.PictureBoxField583.Name = "PictureBoxField583"
        Me.PictureBoxField583.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField583.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField583.TabIndex = 2423
        Me.PictureBoxField583.TabStop = False
        '
        'PictureBoxField584
        '
        Me.PictureBoxField584.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField584.Location = New System.Drawing.Point(190, 130)
        Me.PictureBoxField584.Name = "PictureBoxField584"
        Me.PictureBoxField584.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField584.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField584.TabIndex = 2424
        Me.PictureBoxField584.TabStop = False
        '
        'PictureBoxField585
        '
        Me.PictureBoxField585.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField585.Location = New System.Drawing.Point(190, 140)
        Me.PictureBoxField585.Name = "PictureBoxField585"
        Me.PictureBoxField585.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField585.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField585.TabIndex = 2425
        Me.PictureBoxField585.TabStop = False
        '
        'PictureBoxField586
        '
        Me.PictureBoxField586.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField586.Location = New System.Drawing.Point(190, 150)
        Me.PictureBoxField586.Name = "PictureBoxField586"
        Me.PictureBoxField586.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField586.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField586.TabIndex = 2426
        Me.PictureBoxField586.TabStop = False
        '
        'PictureBoxField587
        '
        Me.PictureBoxField587.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField587.Location = New System.Drawing.Point(190, 160)
        Me.PictureBoxField587.Name = "PictureBoxField587"
        Me.PictureBoxField587.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField587.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField587.TabIndex = 2427
        Me.PictureBoxField587.TabStop = False
        '
        'PictureBoxField588
        '
        Me.PictureBoxField588.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField588.Location = New System.Drawing.Point(190, 170)
        Me.PictureBoxField588.Name = "PictureBoxField588"
        Me.PictureBoxField588.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField588.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField588.TabIndex = 2428
        Me.PictureBoxField588.TabStop = False
        '
        'PictureBoxField589
        '
        Me.PictureBoxField589.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField589.Location = New System.Drawing.Point(190, 180)
        Me.PictureBoxField589.Name = "PictureBoxField589"
        Me.PictureBoxField589.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField589.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField589.TabIndex = 2429
        Me.PictureBoxField589.TabStop = False
        '
        'PictureBoxField590
        '
        Me.PictureBoxField590.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField590.Location = New System.Drawing.Point(190, 190)
        Me.PictureBoxField590.Name = "PictureBoxField590"
        Me.PictureBoxField590.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField590.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField590.TabIndex = 2430
        Me.PictureBoxField590.TabStop = False
        '
        'PictureBoxField591
        '
        Me.PictureBoxField591.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField591.Location = New System.Drawing.Point(190, 200)
        Me.PictureBoxField591.Name = "PictureBoxField591"
        Me.PictureBoxField591.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField591.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField591.TabIndex = 2431
        Me.PictureBoxField591.TabStop = False
        '
        'PictureBoxField592
        '
        Me.PictureBoxField592.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField592.Location = New System.Drawing.Point(190, 210)
        Me.PictureBoxField592.Name = "PictureBoxField592"
        Me.PictureBoxField592.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField592.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField592.TabIndex = 2432
        Me.PictureBoxField592.TabStop = False
        '
        'PictureBoxField593
        '
        Me.PictureBoxField593.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField593.Location = New System.Drawing.Point(190, 220)
        Me.PictureBoxField593.Name = "PictureBoxField593"
        Me.PictureBoxField593.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField593.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField593.TabIndex = 2433
        Me.PictureBoxField593.TabStop = False
        '
        'PictureBoxField594
        '
        Me.PictureBoxField594.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField594.Location = New System.Drawing.Point(190, 230)
        Me.PictureBoxField594.Name = "PictureBoxField594"
        Me.PictureBoxField594.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField594.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField594.TabIndex = 2434
        Me.PictureBoxField594.TabStop = False
        '
        'PictureBoxField595
        '
        Me.PictureBoxField595.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField595.Location = New System.Drawing.Point(190, 240)
        Me.PictureBoxField595.Name = "PictureBoxField595"
        Me.PictureBoxField595.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField595.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField595.TabIndex = 2435
        Me.PictureBoxField595.TabStop = False
        '
        'PictureBoxField596
        '
        Me.PictureBoxField596.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField596.Location = New System.Drawing.Point(190, 250)
        Me.PictureBoxField596.Name = "PictureBoxField596"
        Me.PictureBoxField596.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField596.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField596.TabIndex = 2436
        Me.PictureBoxField596.TabStop = False
        '
        'PictureBoxField597
        '
        Me.PictureBoxField597.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField597.Location = New System.Drawing.Point(190, 260)
        Me.PictureBoxField597.Name = "PictureBoxField597"
        Me.PictureBoxField597.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField597.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField597.TabIndex = 2437
        Me.PictureBoxField597.TabStop = False
        '
        'PictureBoxField598
        '
        Me.PictureBoxField598.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField598.Location = New System.Drawing.Point(190, 270)
        Me.PictureBoxField598.Name = "PictureBoxField598"
        Me.PictureBoxField598.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField598.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField598.TabIndex = 2438
        Me.PictureBoxField598.TabStop = False
        '
        'PictureBoxField599
        '
        Me.PictureBoxField599.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField599.Location = New System.Drawing.Point(190, 280)
        Me.PictureBoxField599.Name = "PictureBoxField599"
        Me.PictureBoxField599.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField599.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField599.TabIndex = 2439
        Me.PictureBoxField599.TabStop = False
        '
        'PictureBoxField600
        '
        Me.PictureBoxField600.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField600.Location = New System.Drawing.Point(190, 290)
        Me.PictureBoxField600.Name = "PictureBoxField600"
        Me.PictureBoxField600.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField600.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField600.TabIndex = 2440
        Me.PictureBoxField600.TabStop = False
        '
        'PictureBoxField601
        '
        Me.PictureBoxField601.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField601.Location = New System.Drawing.Point(200, 0)
        Me.PictureBoxField601.Name = "PictureBoxField601"
        Me.PictureBoxField601.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField601.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField601.TabIndex = 2441
        Me.PictureBoxField601.TabStop = False
        '
        'PictureBoxField602
        '
        Me.PictureBoxField602.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField602.Location = New System.Drawing.Point(200, 10)
        Me.PictureBoxField602.Name = "PictureBoxField602"
        Me.PictureBoxField602.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField602.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField602.TabIndex = 2442
        Me.PictureBoxField602.TabStop = False
        '
        'PictureBoxField603
        '
        Me.PictureBoxField603.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField603.Location = New System.Drawing.Point(200, 20)
        Me.PictureBoxField603.Name = "PictureBoxField603"
        Me.PictureBoxField603.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField603.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField603.TabIndex = 2443
        Me.PictureBoxField603.TabStop = False
        '
        'PictureBoxField604
        '
        Me.PictureBoxField604.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField604.Location = New System.Drawing.Point(200, 30)
        Me.PictureBoxField604.Name = "PictureBoxField604"
        Me.PictureBoxField604.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField604.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField604.TabIndex = 2444
        Me.PictureBoxField604.TabStop = False
        '
        'PictureBoxField605
        '
        Me.PictureBoxField605.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField605.Location = New System.Drawing.Point(200, 40)
        Me.PictureBoxField605.Name = "PictureBoxField605"
        Me.PictureBoxField605.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField605.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField605.TabIndex = 2445
        Me.PictureBoxField605.TabStop = False
        '
        'PictureBoxField606
        '
        Me.PictureBoxField606.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField606.Location = New System.Drawing.Point(200, 50)
        Me.PictureBoxField606.Name = "PictureBoxField606"
        Me.PictureBoxField606.Size = New System.Drawing.Size(10, 10)
    End Sub
End Class
