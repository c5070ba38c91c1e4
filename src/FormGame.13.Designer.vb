Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'PictureBoxField712
        '
        Me.PictureBoxField712.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField712.TabIndex = 2552
        Me.PictureBoxField712.TabStop = False
        '
        'PictureBoxField713
        '
        Me.PictureBoxField713.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField713.Location = New System.Drawing.Point(230, 220)
        Me.PictureBoxField713.Name = "PictureBoxField713"
        Me.PictureBoxField713.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField713.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField713.TabIndex = 2553
        Me.PictureBoxField713.TabStop = False
        '
        'PictureBoxField714
        '
        Me.PictureBoxField714.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField714.Location = New System.Drawing.Point(230, 230)
        Me.PictureBoxField714.Name = "PictureBoxField714"
        Me.PictureBoxField714.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField714.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField714.TabIndex = 2554
        Me.PictureBoxField714.TabStop = False
        '
        'PictureBoxField715
        '
        Me.PictureBoxField715.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField715.Location = New System.Drawing.Point(230, 240)
        Me.PictureBoxField715.Name = "PictureBoxField715"
        Me.PictureBoxField715.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField715.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField715.TabIndex = 2555
        Me.PictureBoxField715.TabStop = False
        '
        'PictureBoxField716
        '
        Me.PictureBoxField716.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField716.Location = New System.Drawing.Point(230, 250)
        Me.PictureBoxField716.Name = "PictureBoxField716"
        Me.PictureBoxField716.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField716.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField716.TabIndex = 2556
        Me.PictureBoxField716.TabStop = False
        '
        'PictureBoxField717
        '
        Me.PictureBoxField717.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField717.Location = New System.Drawing.Point(230, 260)
        Me.PictureBoxField717.Name = "PictureBoxField717"
        Me.PictureBoxField717.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField717.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField717.TabIndex = 2557
        Me.PictureBoxField717.TabStop = False
        '
        'PictureBoxField718
        '
        Me.PictureBoxField718.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField718.Location = New System.Drawing.Point(230, 270)
        Me.PictureBoxField718.Name = "PictureBoxField718"
        Me.PictureBoxField718.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField718.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField718.TabIndex = 2558
        Me.PictureBoxField718.TabStop = False
        '
        'PictureBoxField719
        '
        Me.PictureBoxField719.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField719.Location = New System.Drawing.Point(230, 280)
        Me.PictureBoxField719.Name = "PictureBoxField719"
        Me.PictureBoxField719.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField719.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField719.TabIndex = 2559
        Me.PictureBoxField719.TabStop = False
        '
        'PictureBoxField720
        '
        Me.PictureBoxField720.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField720.Location = New System.Drawing.Point(230, 290)
        Me.PictureBoxField720.Name = "PictureBoxField720"
        Me.PictureBoxField720.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField720.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField720.TabIndex = 2560
        Me.PictureBoxField720.TabStop = False
        '
        'PictureBoxField721
        '
        Me.PictureBoxField721.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField721.Location = New System.Drawing.Point(240, 0)
        Me.PictureBoxField721.Name = "PictureBoxField721"
        Me.PictureBoxField721.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField721.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField721.TabIndex = 2561
        Me.PictureBoxField721.TabStop = False
        '
        'PictureBoxField722
        '
        Me.PictureBoxField722.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField722.Location = New System.Drawing.Point(240, 10)
        Me.PictureBoxField722.Name = "PictureBoxField722"
        Me.PictureBoxField722.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField722.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField722.TabIndex = 2562
        Me.PictureBoxField722.TabStop = False
        '
        'PictureBoxField723
        '
        Me.PictureBoxField723.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField723.Location = New System.Drawing.Point(240, 20)
        Me.PictureBoxField723.Name = "PictureBoxField723"
        Me.PictureBoxField723.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField723.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField723.TabIndex = 2563
        Me.PictureBoxField723.TabStop = False
        '
        'PictureBoxField724
        '
        Me.PictureBoxField724.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField724.Location = New System.Drawing.Point(240, 30)
        Me.PictureBoxField724.Name = "PictureBoxField724"
        Me.PictureBoxField724.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField724.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField724.TabIndex = 2564
        Me.PictureBoxField724.TabStop = False
        '
        'PictureBoxField725
        '
        Me.PictureBoxField725.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField725.Location = New System.Drawing.Point(240, 40)
        Me.PictureBoxField725.Name = "PictureBoxField725"
        Me.PictureBoxField725.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField725.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField725.TabIndex = 2565
        Me.PictureBoxField725.TabStop = False
        '
        'PictureBoxField726
        '
        Me.PictureBoxField726.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField726.Location = New System.Drawing.Point(240, 50)
        Me.PictureBoxField726.Name = "PictureBoxField726"
        Me.PictureBoxField726.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField726.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField726.TabIndex = 2566
        Me.PictureBoxField726.TabStop = False
        '
        'PictureBoxField727
        '
        Me.PictureBoxField727.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField727.Location = New System.Drawing.Point(240, 60)
        Me.PictureBoxField727.Name = "PictureBoxField727"
        Me.PictureBoxField727.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField727.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField727.TabIndex = 2567
        Me.PictureBoxField727.TabStop = False
        '
        'PictureBoxField728
        '
        Me.PictureBoxField728.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField728.Location = New System.Drawing.Point(240, 70)
        Me.PictureBoxField728.Name = "PictureBoxField728"
        Me.PictureBoxField728.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField728.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField728.TabIndex = 2568
        Me.PictureBoxField728.TabStop = False
        '
        'PictureBoxField729
        '
        Me.PictureBoxField729.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField729.Location = New System.Drawing.Point(240, 80)
        Me.PictureBoxField729.Name = "PictureBoxField729"
        Me.PictureBoxField729.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField729.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField729.TabIndex = 2569
        Me.PictureBoxField729.TabStop = False
        '
        'PictureBoxField730
        '
        Me.PictureBoxField730.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField730.Location = New System.Drawing.Point(240, 90)
        Me.PictureBoxField730.Name = "PictureBoxField730"
        Me.PictureBoxField730.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField730.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField730.TabIndex = 2570
        Me.PictureBoxField730.TabStop = False
        '
        'PictureBoxField731
        '
        Me.PictureBoxField731.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField731.Location = New System.Drawing.Point(240, 100)
        Me.PictureBoxField731.Name = "PictureBoxField731"
        Me.PictureBoxField731.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField731.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField731.TabIndex = 2571
        Me.PictureBoxField731.TabStop = False
        '
        'PictureBoxField732
        '
        Me.PictureBoxField732.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField732.Location = New System.Drawing.Point(240, 110)
        Me.PictureBoxField732.Name = "PictureBoxField732"
        Me.PictureBoxField732.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField732.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField732.TabIndex = 2572
        Me.PictureBoxField732.TabStop = False
        '
        'PictureBoxField733
        '
        Me.PictureBoxField733.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField733.Location = New System.Drawing.Point(240, 120)
        Me.PictureBoxField733.Name = "PictureBoxField733"
        Me.PictureBoxField733.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField733.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField733.TabIndex = 2573
        Me.PictureBoxField733.TabStop = False
        '
        'PictureBoxField734
        '
        Me.PictureBoxField734.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField734.Location = New System.Drawing.Point(240, 130)
        Me.PictureBoxField734.Name = "PictureBoxField734"
        Me.PictureBoxField734.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField734.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField734.TabIndex = 2574
        Me.PictureBoxField734.TabStop = False
        '
        'PictureBoxField735
        '
        Me.PictureBoxField735.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField735.Location = New System.Drawing.Point(240, 140)
        Me.PictureBoxField735.Name = "PictureBoxField735"
        Me.PictureBoxField735.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField735.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField735.TabIndex = 2575
        Me.PictureBoxField735.TabStop = False
        '
        'PictureBoxField736
        '
        Me.PictureBoxField736.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField736.Location = New System.Drawing.Point(240, 150)
        Me.PictureBoxField736.Name = "PictureBoxField736"
        Me.PictureBoxField736.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField736.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField736.TabIndex = 2576
        Me.PictureBoxField736.TabStop = False
        '
        'PictureBoxField737
        '
        Me.PictureBoxField737.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField737.Location = New System.Drawing.Point(240, 160)
        Me.PictureBoxField737.Name = "PictureBoxField737"
        Me.PictureBoxField737.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField737.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField737.TabIndex = 2577
        Me.PictureBoxField737.TabStop = False
        '
        'PictureBoxField738
        '
        Me.PictureBoxField738.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField738.Location = New System.Drawing.Point(240, 170)
        Me.PictureBoxField738.Name = "PictureBoxField738"
        Me.PictureBoxField738.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField738.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField738.TabIndex = 2578
        Me.PictureBoxField738.TabStop = False
        '
        'PictureBoxField739
        '
        Me.PictureBoxField739.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField739.Location = New System.Drawing.Point(240, 180)
        Me.PictureBoxField739.Name = "PictureBoxField739"
        Me.PictureBoxField739.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField739.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField739.TabIndex = 2579
        Me.PictureBoxField739.TabStop = False
        '
        'PictureBoxField740
        '
        Me.PictureBoxField740.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField740.Location = New System.Drawing.Point(240, 190)
        Me.PictureBoxField740.Name = "PictureBoxField740"
        Me.PictureBoxField740.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField740.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField740.TabIndex = 2580
        Me.PictureBoxField740.TabStop = False
        '
        'PictureBoxField741
        '
        Me.PictureBoxField741.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField741.Location = New System.Drawing.Point(240, 200)
        Me.PictureBoxField741.Name = "PictureBoxField741"
        Me.PictureBoxField741.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField741.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField741.TabIndex = 2581
        Me.PictureBoxField741.TabStop = False
        '
        'PictureBoxField742
        '
        Me.PictureBoxField742.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField742.Location = New System.Drawing.Point(240, 210)
        Me.PictureBoxField742.Name = "PictureBoxField742"
        Me.PictureBoxField742.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField742.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField742.TabIndex = 2582
        Me.PictureBoxField742.TabStop = False
        '
        'PictureBoxField743
        '
        Me.PictureBoxField743.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField743.Location = New System.Drawing.Point(240, 220)
        Me.PictureBoxField743.Name = "PictureBoxField743"
        Me.PictureBoxField743.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField743.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField743.TabIndex = 2583
        Me.PictureBoxField743.TabStop = False
        '
        'PictureBoxField744
        '
        Me.PictureBoxField744.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField744.Location = New System.Drawing.Point(240, 230)
        Me.PictureBoxField744.Name = "PictureBoxField744"
        Me.PictureBoxField744.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField744.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField744.TabIndex = 2584
        Me.PictureBoxField744.TabStop = False
        '
        'PictureBoxField745
        '
        Me.PictureBoxField745.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField745.Location = New System.Drawing.Point(240, 240)
        Me.PictureBoxField745.Name = "PictureBoxField745"
        Me.PictureBoxField745.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField745.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField745.TabIndex = 2585
        Me.PictureBoxField745.TabStop = False
        '
        'PictureBoxField746
        '
        Me.PictureBoxField746.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField746.Location = New System.Drawing.Point(240, 250)
        Me.PictureBoxField746.Name = "PictureBoxField746"
        Me.PictureBoxField746.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField746.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField746.TabIndex = 2586
        Me.PictureBoxField746.TabStop = False
        '
        'PictureBoxField747
        '
        Me.PictureBoxField747.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField747.Location = New System.Drawing.Point(240, 260)
        Me.PictureBoxField747.Name = "PictureBoxField747"
        Me.PictureBoxField747.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField747.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField747.TabIndex = 2587
        Me.PictureBoxField747.TabStop = False
        '
        'PictureBoxField748
        '
        Me.PictureBoxField748.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField748.Location = New System.Drawing.Point(240, 270)
        Me.PictureBoxField748.Name = "PictureBoxField748"
        Me.PictureBoxField748.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField748.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField748.TabIndex = 2588
        Me.PictureBoxField748.TabStop = False
        '
        'PictureBoxField749
        '
        Me.PictureBoxField749.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField749.Location = New System.Drawing.Point(240, 280)
        Me.PictureBoxField749.Name = "PictureBoxField749"
        Me.PictureBoxField749.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField749.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField749.TabIndex = 2589
        Me.PictureBoxField749.TabStop = False
        '
        'PictureBoxField750
        '
        Me.PictureBoxField750.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField750.Location = New System.Drawing.Point(240, 290)
        Me.PictureBoxField750.Name = "PictureBoxField750"
        Me.PictureBoxField750.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField750.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField750.TabIndex = 2590
        Me.PictureBoxField750.TabStop = False
        '
        'PictureBoxField751
        '
        Me.PictureBoxField751.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField751.Location = New System.Drawing.Point(250, 0)
        Me.PictureBoxField751.Name = "PictureBoxField751"
        Me.PictureBoxField751.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField751.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField751.TabIndex = 2591
        Me.PictureBoxField751.TabStop = False
        '
        'PictureBoxField752
        '
        Me.PictureBoxField752.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField752.Location = New System.Drawing.Point(250, 10)
        Me.PictureBoxField752.Name = "PictureBoxField752"
        Me.PictureBoxField752.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField752.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField752.TabIndex = 2592
        Me.PictureBoxField752.TabStop = False
        '
        'PictureBoxField753
        '
        Me.PictureBoxField753.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField753.Location = New System.Drawing.Point(250, 20)
        Me.PictureBoxField753.Name = "PictureBoxField753"
        Me.PictureBoxField753.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField753.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField753.TabIndex = 2593
        Me.PictureBoxField753.TabStop = False
        '
        'PictureBoxField754
        '
        Me.PictureBoxField754.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField754.Location = New System.Drawing.Point(250, 30)
        Me.PictureBoxField754.Name = "PictureBoxField754"
        Me.PictureBoxField754.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField754.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField754.TabIndex = 2594
        Me.PictureBoxField754.TabStop = False
        '
        'PictureBoxField755
        '
        Me.PictureBoxField755.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField755.Location = New System.Drawing.Point(250, 40)
        Me.PictureBoxField755.Name = "PictureBoxField755"
        Me.PictureBoxField755.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField755.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField755.TabIndex = 2595
        Me.PictureBoxField755.TabStop = False
        '
        'PictureBoxField756
        '
        Me.PictureBoxField756.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField756.Location = New System.Drawing.Point(250, 50)
        Me.PictureBoxField756.Name = "PictureBoxField756"
        Me.PictureBoxField756.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField756.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField756.TabIndex = 2596
        Me.PictureBoxField756.TabStop = False
        '
        'PictureBoxField757
        '
        Me.PictureBoxField757.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField757.Location = New System.Drawing.Point(250, 60)
        Me.PictureBoxField757.Name = "PictureBoxField757"
        Me.PictureBoxField757.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField757.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField757.TabIndex = 2597
        Me.PictureBoxField757.TabStop = False
        '
        'PictureBoxField758
        '
        Me.PictureBoxField758.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField758.Location = New System.Drawing.Point(250, 70)
        Me.PictureBoxField758.Name = "PictureBoxField758"
        Me.PictureBoxField758.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField758.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField758.TabIndex = 2598
        Me.PictureBoxField758.TabStop = False
        '
        'PictureBoxField759
        '
        Me.PictureBoxField759.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField759.Location = New System.Drawing.Point(250, 80)
        Me.PictureBoxField759.Name = "PictureBoxField759"
        Me.PictureBoxField759.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField759.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField759.TabIndex = 2599
        Me.PictureBoxField759.TabStop = False
        '
        'PictureBoxField760
        '
        Me.PictureBoxField760.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField760.Location = New System.Drawing.Point(250, 90)
        Me.PictureBoxField760.Name = "PictureBoxField760"
        Me.PictureBoxField760.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField760.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField760.TabIndex = 2600
        Me.PictureBoxField760.TabStop = False
        '
        'PictureBoxField761
        '
        Me.PictureBoxField761.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField761.Location = New System.Drawing.Point(250, 100)
        Me.PictureBoxField761.Name = "PictureBoxField761"
        Me.PictureBoxField761.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField761.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField761.TabIndex = 2601
        Me.PictureBoxField761.TabStop = False
        '
        'PictureBoxField762
        '
        Me.PictureBoxField762.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField762.Location = New System.Drawing.Point(250, 110)
        Me.PictureBoxField762.Name = "PictureBoxField762"
        Me.PictureBoxField762.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField762.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField762.TabIndex = 2602
        Me.PictureBoxField762.TabStop = False
        '
        'PictureBoxField763
        '
        Me.PictureBoxField763.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField763.Location = New System.Drawing.Point(250, 120)
        Me.PictureBoxField763.Name = "PictureBoxField763"
        Me.PictureBoxField763.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField763.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField763.TabIndex = 2603
        Me.PictureBoxField763.TabStop = False
        '
        'PictureBoxField764
        '
        Me.PictureBoxField764.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField764.Location = New System.Drawing.Point(250, 130)
        Me.PictureBoxField764.Name = "PictureBoxField764"
        Me.PictureBoxField764.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField764.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField764.TabIndex = 2604
        Me.PictureBoxField764.TabStop = False
        '
        'PictureBoxField765
        '
        Me.PictureBoxField765.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField765.Location = New System.Drawing.Point(250, 140)
        Me.PictureBoxField765.Name = "PictureBoxField765"
        Me.PictureBoxField765.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField765.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField765.TabIndex = 2605
        Me.PictureBoxField765.TabStop = False
        '
        'PictureBoxField766
        '
        Me.PictureBoxField766.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField766.Location = New System.Drawing.Point(250, 150)
        Me.PictureBoxField766.Name = "PictureBoxField766"
        Me.PictureBoxField766.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField766.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField766.TabIndex = 2606
        Me.PictureBoxField766.TabStop = False
        '
        'PictureBoxField767
        '
        Me.PictureBoxField767.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField767.Location = New System.Drawing.Point(250, 160)
        Me.PictureBoxField767.Name = "PictureBoxField767"
        Me.PictureBoxField767.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField767.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField767.TabIndex = 2607
        Me.PictureBoxField767.TabStop = False
        '
        'PictureBoxField768
        '
        Me.PictureBoxField768.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField768.Location = New System.Drawing.Point(250, 170)
        Me.PictureBoxField768.Name = "PictureBoxField768"
        Me.PictureBoxField768.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField768.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField768.TabIndex = 2608
        Me.PictureBoxField768.TabStop = False
        '
        'PictureBoxField769
        '
        Me.PictureBoxField769.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField769.Location = New System.Drawing.Point(250, 180)
        Me.PictureBoxField769.Name = "PictureBoxField769"
        Me.PictureBoxField769.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField769.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField769.TabIndex = 2609
        Me.PictureBoxField769.TabStop = False
        '
        'PictureBoxField770
        '
        Me.PictureBoxField770.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField770.Location = New System.Drawing.Point(250, 190)
        Me.PictureBoxField770.Name = "PictureBoxField770"
        Me.PictureBoxField770.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField770.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField770.TabIndex = 2610
        Me.PictureBoxField770.TabStop = False
        '
        'PictureBoxField771
        '
        Me.PictureBoxField771.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField771.Location = New System.Drawing.Point(250, 200)
        Me.PictureBoxField771.Name = "PictureBoxField771"
        Me.PictureBoxField771.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField771.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField771.TabIndex = 2611
        Me.PictureBoxField771.TabStop = False
        '
        'PictureBoxField772
        '
        Me.PictureBoxField772.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField772.Location = New System.Drawing.Point(250, 210)
        Me.PictureBoxField772.Name = "PictureBoxField772"
        Me.PictureBoxField772.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField772.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField772.TabIndex = 2612
        Me.PictureBoxField772.TabStop = False
        '
        'PictureBoxField773
        '
        Me.PictureBoxField773.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField773.Location = New System.Drawing.Point(250, 220)
        Me.PictureBoxField773.Name = "PictureBoxField773"
        Me.PictureBoxField773.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField773.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField773.TabIndex = 2613
        Me.PictureBoxField773.TabStop = False
        '
        'PictureBoxField774
        '
        Me.PictureBoxField774.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField774.Location = New System.Drawing.Point(250, 230)
        Me.PictureBoxField774.Name = "PictureBoxField774"
        Me.PictureBoxField774.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField774.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField774.TabIndex = 2614
        Me.PictureBoxField774.TabStop = False
        '
        'PictureBoxField775
        '
        Me.PictureBoxField775.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField775.Location = New System.Drawing.Point(250, 240)
        Me.PictureBoxField775.Name = "PictureBoxField775"
        Me.PictureBoxField775.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField775.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField775.TabIndex = 2615
        Me.PictureBoxField775.TabStop = False
        '
        'PictureBoxField776
        '
        Me.PictureBoxField776.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField776.Location = New System.Drawing.Point(250, 250)
        Me.PictureBoxField776.Name = "PictureBoxField776"
        Me.PictureBoxField776.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField776.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField776.TabIndex = 2616
        Me.PictureBoxField776.TabStop = False
        '
        'PictureBoxField777
        '
        Me.PictureBoxField777.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField777.Location = New System.Drawing.Point(250, 260)
        Me.PictureBoxField777.Name = "PictureBoxField777"
        Me.PictureBoxField777.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField777.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField777.TabIndex = 2617
        Me.PictureBoxField777.TabStop = False
        '
        'PictureBoxField778
        '
        Me.PictureBoxField778.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField778.Location = New System.Drawing.Point(250, 270)
        Me.PictureBoxField778.Name = "PictureBoxField778"
        Me.PictureBoxField778.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField778.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField778.TabIndex = 2618
        Me.PictureBoxField778.TabStop = False
        '
        'PictureBoxField779
        '
        Me.PictureBoxField779.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField779.Location = New System.Drawing.Point(250, 280)
        Me.PictureBoxField779.Name = "PictureBoxField779"
        Me.PictureBoxField779.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField779.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField779.TabIndex = 2619
        Me.PictureBoxField779.TabStop = False
        '
        'PictureBoxField780
        '
        Me.PictureBoxField780.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField780.Location = New System.Drawing.Point(250, 290)
        Me.PictureBoxField780.Name = "PictureBoxField780"
        Me.PictureBoxField780.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField780.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField780.TabIndex = 2620
        Me.PictureBoxField780.TabStop = False
        '
        'PictureBoxField781
        '
        Me.PictureBoxField781.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField781.Location = New System.Drawing.Point(260, 0)
        Me.PictureBoxField781.Name = "PictureBoxField781"
        Me.PictureBoxField781.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField781.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField781.TabIndex = 2621
        Me.PictureBoxField781.TabStop = False
        '
        'PictureBoxField782
        '
        Me.PictureBoxField782.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField782.Location = New System.Drawing.Point(260, 10)
        Me.PictureBoxField782.Name = "PictureBoxField782"
        Me.PictureBoxField782.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField782.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField782.TabIndex = 2622
        Me.PictureBoxField782.TabStop = False
        '
        'PictureBoxField783
        '
        Me.PictureBoxField783.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField783.Location = New System.Drawing.Point(260, 20)
        Me.PictureBoxField783.Name = "PictureBoxField783"
        Me.PictureBoxField783.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField783.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField783.TabIndex = 2623
        Me.PictureBoxField783.TabStop = False
        '
        'PictureBoxField784
        '
        Me.PictureBoxField784.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField784.Location = New System.Drawing.Point(260, 30)
        Me.PictureBoxField784.Name = "PictureBoxField784"
        Me.PictureBoxField784.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField784.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField784.TabIndex = 2624
        Me.PictureBoxField784.TabStop = False
        '
        'PictureBoxField785
        '
        Me.PictureBoxField785.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField785.Location = New System.Drawing.Point(260, 40)
        Me.PictureBoxField785.Name = "PictureBoxField785"
        Me.PictureBoxField785.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField785.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField785.TabIndex = 2625
        Me.PictureBoxField785.TabStop = False
        '
        'PictureBoxField786
        '
        Me.PictureBoxField786.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField786.Location = New System.Drawing.Point(260, 50)
        Me.PictureBoxField786.Name = "PictureBoxField786"
        Me.PictureBoxField786.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField786.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField786.TabIndex = 2626
        Me.PictureBoxField786.TabStop = False
        '
        'PictureBoxField787
        '
        Me.PictureBoxField787.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField787.Location = New System.Drawing.Point(260, 60)
        Me.PictureBoxField787.Name = "PictureBoxField787"
        Me.PictureBoxField787.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField787.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField787.TabIndex = 2627
        Me.PictureBoxField787.TabStop = False
        '
        'PictureBoxField788
        '
        Me.PictureBoxField788.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField788.Location = New System.Drawing.Point(260, 70)
        Me.PictureBoxField788.Name = "PictureBoxField788"
        Me.PictureBoxField788.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField788.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField788.TabIndex = 2628
        Me.PictureBoxField788.TabStop = False
        '
        'PictureBoxField789
        '
        Me.PictureBoxField789.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField789.Location = New System.Drawing.Point(260, 80)
        Me.PictureBoxField789.Name = "PictureBoxField789"
        Me.PictureBoxField789.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField789.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField789.TabIndex = 2629
        Me.PictureBoxField789.TabStop = False
        '
        'PictureBoxField790
        '
        Me.PictureBoxField790.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField790.Location = New System.Drawing.Point(260, 90)
        Me.PictureBoxField790.Name = "PictureBoxField790"
        Me.PictureBoxField790.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField790.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField790.TabIndex = 2630
        Me.PictureBoxField790.TabStop = False
        '
        'PictureBoxField791
        '
        Me.PictureBoxField791.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField791.Location = New System.Drawing.Point(260, 100)
        Me.PictureBoxField791.Name = "PictureBoxField791"
        Me.PictureBoxField791.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField791.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField791.TabIndex = 2631
        Me.PictureBoxField791.TabStop = False
        '
        'PictureBoxField792
        '
        Me.PictureBoxField792.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField792.Location = New System.Drawing.Point(260, 110)
        Me.PictureBoxField792.Name = "PictureBoxField792"
        Me.PictureBoxField792.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField792.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField792.TabIndex = 2632
        Me.PictureBoxField792.TabStop = False
        '
        'PictureBoxField793
        '
        Me.PictureBoxField793.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField793.Location = New System.Drawing.Point(260, 120)
        Me.PictureBoxField793.Name = "PictureBoxField793"
        Me.PictureBoxField793.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField793.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField793.TabIndex = 2633
        Me.PictureBoxField793.TabStop = False
        '
        'PictureBoxField794
        '
        Me.PictureBoxField794.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField794.Location = New System.Drawing.Point(260, 130)
        Me.PictureBoxField794.Name = "PictureBoxField794"
        Me.PictureBoxField794.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField794.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField794.TabIndex = 2634
        Me.PictureBoxField794.TabStop = False
        '
        'PictureBoxField795
        '
        Me.PictureBoxField795.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField795.Location = New System.Drawing.Point(260, 140)
        Me.PictureBoxField795.Name = "PictureBoxField795"
        Me.PictureBoxField795.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField795.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField795.TabIndex = 2635
        Me.PictureBoxField795.TabStop = False
        '
        'PictureBoxField796
        '
        Me.PictureBoxField796.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField796.Location = New System.Drawing.Point(260, 150)
        Me.PictureBoxField796.Name = "PictureBoxField796"
        Me.PictureBoxField796.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField796.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField796.TabIndex = 2636
        Me.PictureBoxField796.TabStop = False
        '
        'PictureBoxField797
        '
        Me.PictureBoxField797.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField797.Location = New System.Drawing.Point(260, 160)
        Me.PictureBoxField797.Name = "PictureBoxField797"
        Me.PictureBoxField797.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField797.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField797.TabIndex = 2637
        Me.PictureBoxField797.TabStop = False
        '
        'PictureBoxField798
        '
        Me.PictureBoxField798.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField798.Location = New System.Drawing.Point(260, 170)
        Me.PictureBoxField798.Name = "PictureBoxField798"
        Me.PictureBoxField798.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField798.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField798.TabIndex = 2638
        Me.PictureBoxField798.TabStop = False
        '
        'PictureBoxField799
        '
        Me.PictureBoxField799.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField799.Location = New System.Drawing.Point(260, 180)
        Me.PictureBoxField799.Name = "PictureBoxField799"
        Me.PictureBoxField799.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField799.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField799.TabIndex = 2639
        Me.PictureBoxField799.TabStop = False
        '
        'PictureBoxField800
        '
        Me.PictureBoxField800.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField800.Location = New System.Drawing.Point(260, 190)
        Me.PictureBoxField800.Name = "PictureBoxField800"
        Me.PictureBoxField800.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField800.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField800.TabIndex = 2640
        Me.PictureBoxField800.TabStop = False
        '
        'PictureBoxField801
        '
        Me.PictureBoxField801.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField801.Location = New System.Drawing.Point(260, 200)
        Me.PictureBoxField801.Name = "PictureBoxField801"
        Me.PictureBoxField801.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField801.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField801.TabIndex = 2641
        Me.PictureBoxField801.TabStop = False
        '
        'PictureBoxField802
        '
        Me.PictureBoxField802.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField802.Location = New System.Drawing.Point(260, 210)
        Me.PictureBoxField802.Name = "PictureBoxField802"
        Me.PictureBoxField802.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField802.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField802.TabIndex = 2642
        Me.PictureBoxField802.TabStop = False
        '
        'PictureBoxField803
        '
        Me.PictureBoxField803.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField803.Location = New System.Drawing.Point(260, 220)
        Me.PictureBoxField803.Name = "PictureBoxField803"
        Me.PictureBoxField803.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField803.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField803.TabIndex = 2643
        Me.PictureBoxField803.TabStop = False
        '
        'PictureBoxField804
        '
        Me.PictureBoxField804.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField804.Location = New System.Drawing.Point(260, 230)
        Me.PictureBoxField804.Name = "PictureBoxField804"
        Me.PictureBoxField804.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField804.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField804.TabIndex = 2644
        Me.PictureBoxField804.TabStop = False
        '
        'PictureBoxField805
        '
        Me.PictureBoxField805.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField805.Location = New System.Drawing.Point(260, 240)
        Me.PictureBoxField805.Name = "PictureBoxField805"
        Me.PictureBoxField805.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField805.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField805.TabIndex = 2645
        Me.PictureBoxField805.TabStop = False
        '
        'PictureBoxField806
        '
        Me.PictureBoxField806.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField806.Location = New System.Drawing.Point(260, 250)
        Me.PictureBoxField806.Name = "PictureBoxField806"
        Me.PictureBoxField806.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField806.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField806.TabIndex = 2646
        Me.PictureBoxField806.TabStop = False
        '
        'PictureBoxField807
        '
        Me.PictureBoxField807.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField807.Location = New System.Drawing.Point(260, 260)
        Me.PictureBoxField807.Name = "PictureBoxField807"
        Me.PictureBoxField807.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField807.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField807.TabIndex = 2647
        Me.PictureBoxField807.TabStop = False
        '
        'PictureBoxField808
        '
        Me.PictureBoxField808.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField808.Location = New System.Drawing.Point(260, 270)
        Me.PictureBoxField808.Name = "PictureBoxField808"
        Me.PictureBoxField808.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField808.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField808.TabIndex = 2648
        Me.PictureBoxField808.TabStop = False
        '
        'PictureBoxField809
        '
        Me.PictureBoxField809.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField809.Location = New System.Drawing.Point(260, 280)
        Me.PictureBoxField809.Name = "PictureBoxField809"
        Me.PictureBoxField809.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField809.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField809.TabIndex = 2649
        Me.PictureBoxField809.TabStop = False
        '
        'PictureBoxField810
        '
        Me.PictureBoxField810.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField810.Location = New System.Drawing.Point(260, 290)
        Me.PictureBoxField810.Name = "PictureBoxField810"
        Me.PictureBoxField810.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField810.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField810.TabIndex = 2650
        Me.PictureBoxField810.TabStop = False
        '
        'PictureBoxField811
        '
        Me.PictureBoxField811.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField811.Location = New System.Drawing.Point(270, 0)
        Me.PictureBoxField811.Name = "PictureBoxField811"
        Me.PictureBoxField811.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField811.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField811.TabIndex = 2651
        Me.PictureBoxField811.TabStop = False
        '
        'PictureBoxField812
        '
        Me.PictureBoxField812.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField812.Location = New System.Drawing.Point(270, 10)
        Me.PictureBoxField812.Name = "PictureBoxField812"
        Me.PictureBoxField812.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField812.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField812.TabIndex = 2652
        Me.PictureBoxField812.TabStop = False
        '
        'PictureBoxField813
        '
        Me.PictureBoxField813.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField813.Location = New System.Drawing.Point(270, 20)
        Me.PictureBoxField813.Name = "PictureBoxField813"
        Me.PictureBoxField813.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField813.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField813.TabIndex = 2653
        Me.PictureBoxField813.TabStop = False
        '
        'PictureBoxField814
        '
        Me.PictureBoxField814.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField814.Location = New System.Drawing.Point(270, 30)
        Me.PictureBoxField814.Name = "PictureBoxField814"
        Me.PictureBoxField814.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField814.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField814.TabIndex = 2654
        Me.PictureBoxField814.TabStop = False
        '
        'PictureBoxField815
        '
        Me.PictureBoxField815.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField815.Location = New System.Drawing.Point(270, 40)
        Me.PictureBoxField815.Name = "PictureBoxField815"
        Me.PictureBoxField815.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField815.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField815.TabIndex = 2655
        Me.PictureBoxField815.TabStop = False
        '
        'PictureBoxField816
        '
        Me.PictureBoxField816.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField816.Location = New System.Drawing.Point(270, 50)
        Me.PictureBoxField816.Name = "PictureBoxField816"
        Me.PictureBoxField816.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField816.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField816.TabIndex = 2656
        Me.PictureBoxField816.TabStop = False
        '
        'PictureBoxField817
        '
        Me.PictureBoxField817.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField817.Location = New System.Drawing.Point(270, 60)
        Me.PictureBoxField817.Name = "PictureBoxField817"
        Me.PictureBoxField817.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField817.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField817.TabIndex = 2657
        Me.PictureBoxField817.TabStop = False
        '
        'PictureBoxField818
        '
        Me.PictureBoxField818.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField818.Location = New System.Drawing.Point(270, 70)
        Me.PictureBoxField818.Name = "PictureBoxField818"
        Me.PictureBoxField818.Size = New System.Drawing.Size(10, 10)

    End Sub

End Class
