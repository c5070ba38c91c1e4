Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'PictureBoxField818
        '
        Me.PictureBoxField818.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField818.TabIndex = 2658
        Me.PictureBoxField818.TabStop = False
        '
        'PictureBoxField819
        '
        Me.PictureBoxField819.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField819.Location = New System.Drawing.Point(270, 80)
        Me.PictureBoxField819.Name = "PictureBoxField819"
        Me.PictureBoxField819.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField819.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField819.TabIndex = 2659
        Me.PictureBoxField819.TabStop = False
        '
        'PictureBoxField820
        '
        Me.PictureBoxField820.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField820.Location = New System.Drawing.Point(270, 90)
        Me.PictureBoxField820.Name = "PictureBoxField820"
        Me.PictureBoxField820.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField820.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField820.TabIndex = 2660
        Me.PictureBoxField820.TabStop = False
        '
        'PictureBoxField821
        '
        Me.PictureBoxField821.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField821.Location = New System.Drawing.Point(270, 100)
        Me.PictureBoxField821.Name = "PictureBoxField821"
        Me.PictureBoxField821.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField821.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField821.TabIndex = 2661
        Me.PictureBoxField821.TabStop = False
        '
        'PictureBoxField822
        '
        Me.PictureBoxField822.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField822.Location = New System.Drawing.Point(270, 110)
        Me.PictureBoxField822.Name = "PictureBoxField822"
        Me.PictureBoxField822.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField822.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField822.TabIndex = 2662
        Me.PictureBoxField822.TabStop = False
        '
        'PictureBoxField823
        '
        Me.PictureBoxField823.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField823.Location = New System.Drawing.Point(270, 120)
        Me.PictureBoxField823.Name = "PictureBoxField823"
        Me.PictureBoxField823.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField823.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField823.TabIndex = 2663
        Me.PictureBoxField823.TabStop = False
        '
        'PictureBoxField824
        '
        Me.PictureBoxField824.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField824.Location = New System.Drawing.Point(270, 130)
        Me.PictureBoxField824.Name = "PictureBoxField824"
        Me.PictureBoxField824.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField824.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField824.TabIndex = 2664
        Me.PictureBoxField824.TabStop = False
        '
        'PictureBoxField825
        '
        Me.PictureBoxField825.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField825.Location = New System.Drawing.Point(270, 140)
        Me.PictureBoxField825.Name = "PictureBoxField825"
        Me.PictureBoxField825.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField825.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField825.TabIndex = 2665
        Me.PictureBoxField825.TabStop = False
        '
        'PictureBoxField826
        '
        Me.PictureBoxField826.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField826.Location = New System.Drawing.Point(270, 150)
        Me.PictureBoxField826.Name = "PictureBoxField826"
        Me.PictureBoxField826.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField826.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField826.TabIndex = 2666
        Me.PictureBoxField826.TabStop = False
        '
        'PictureBoxField827
        '
        Me.PictureBoxField827.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField827.Location = New System.Drawing.Point(270, 160)
        Me.PictureBoxField827.Name = "PictureBoxField827"
        Me.PictureBoxField827.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField827.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField827.TabIndex = 2667
        Me.PictureBoxField827.TabStop = False
        '
        'PictureBoxField828
        '
        Me.PictureBoxField828.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField828.Location = New System.Drawing.Point(270, 170)
        Me.PictureBoxField828.Name = "PictureBoxField828"
        Me.PictureBoxField828.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField828.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField828.TabIndex = 2668
        Me.PictureBoxField828.TabStop = False
        '
        'PictureBoxField829
        '
        Me.PictureBoxField829.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField829.Location = New System.Drawing.Point(270, 180)
        Me.PictureBoxField829.Name = "PictureBoxField829"
        Me.PictureBoxField829.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField829.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField829.TabIndex = 2669
        Me.PictureBoxField829.TabStop = False
        '
        'PictureBoxField830
        '
        Me.PictureBoxField830.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField830.Location = New System.Drawing.Point(270, 190)
        Me.PictureBoxField830.Name = "PictureBoxField830"
        Me.PictureBoxField830.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField830.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField830.TabIndex = 2670
        Me.PictureBoxField830.TabStop = False
        '
        'PictureBoxField831
        '
        Me.PictureBoxField831.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField831.Location = New System.Drawing.Point(270, 200)
        Me.PictureBoxField831.Name = "PictureBoxField831"
        Me.PictureBoxField831.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField831.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField831.TabIndex = 2671
        Me.PictureBoxField831.TabStop = False
        '
        'PictureBoxField832
        '
        Me.PictureBoxField832.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField832.Location = New System.Drawing.Point(270, 210)
        Me.PictureBoxField832.Name = "PictureBoxField832"
        Me.PictureBoxField832.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField832.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField832.TabIndex = 2672
        Me.PictureBoxField832.TabStop = False
        '
        'PictureBoxField833
        '
        Me.PictureBoxField833.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField833.Location = New System.Drawing.Point(270, 220)
        Me.PictureBoxField833.Name = "PictureBoxField833"
        Me.PictureBoxField833.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField833.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField833.TabIndex = 2673
        Me.PictureBoxField833.TabStop = False
        '
        'PictureBoxField834
        '
        Me.PictureBoxField834.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField834.Location = New System.Drawing.Point(270, 230)
        Me.PictureBoxField834.Name = "PictureBoxField834"
        Me.PictureBoxField834.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField834.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField834.TabIndex = 2674
        Me.PictureBoxField834.TabStop = False
        '
        'PictureBoxField835
        '
        Me.PictureBoxField835.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField835.Location = New System.Drawing.Point(270, 240)
        Me.PictureBoxField835.Name = "PictureBoxField835"
        Me.PictureBoxField835.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField835.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField835.TabIndex = 2675
        Me.PictureBoxField835.TabStop = False
        '
        'PictureBoxField836
        '
        Me.PictureBoxField836.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField836.Location = New System.Drawing.Point(270, 250)
        Me.PictureBoxField836.Name = "PictureBoxField836"
        Me.PictureBoxField836.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField836.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField836.TabIndex = 2676
        Me.PictureBoxField836.TabStop = False
        '
        'PictureBoxField837
        '
        Me.PictureBoxField837.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField837.Location = New System.Drawing.Point(270, 260)
        Me.PictureBoxField837.Name = "PictureBoxField837"
        Me.PictureBoxField837.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField837.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField837.TabIndex = 2677
        Me.PictureBoxField837.TabStop = False
        '
        'PictureBoxField838
        '
        Me.PictureBoxField838.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField838.Location = New System.Drawing.Point(270, 270)
        Me.PictureBoxField838.Name = "PictureBoxField838"
        Me.PictureBoxField838.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField838.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField838.TabIndex = 2678
        Me.PictureBoxField838.TabStop = False
        '
        'PictureBoxField839
        '
        Me.PictureBoxField839.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField839.Location = New System.Drawing.Point(270, 280)
        Me.PictureBoxField839.Name = "PictureBoxField839"
        Me.PictureBoxField839.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField839.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField839.TabIndex = 2679
        Me.PictureBoxField839.TabStop = False
        '
        'PictureBoxField840
        '
        Me.PictureBoxField840.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField840.Location = New System.Drawing.Point(270, 290)
        Me.PictureBoxField840.Name = "PictureBoxField840"
        Me.PictureBoxField840.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField840.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField840.TabIndex = 2680
        Me.PictureBoxField840.TabStop = False
        '
        'PictureBoxField841
        '
        Me.PictureBoxField841.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField841.Location = New System.Drawing.Point(280, 0)
        Me.PictureBoxField841.Name = "PictureBoxField841"
        Me.PictureBoxField841.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField841.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField841.TabIndex = 2681
        Me.PictureBoxField841.TabStop = False
        '
        'PictureBoxField842
        '
        Me.PictureBoxField842.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField842.Location = New System.Drawing.Point(280, 10)
        Me.PictureBoxField842.Name = "PictureBoxField842"
        Me.PictureBoxField842.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField842.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField842.TabIndex = 2682
        Me.PictureBoxField842.TabStop = False
        '
        'PictureBoxField843
        '
        Me.PictureBoxField843.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField843.Location = New System.Drawing.Point(280, 20)
        Me.PictureBoxField843.Name = "PictureBoxField843"
        Me.PictureBoxField843.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField843.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField843.TabIndex = 2683
        Me.PictureBoxField843.TabStop = False
        '
        'PictureBoxField844
        '
        Me.PictureBoxField844.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField844.Location = New System.Drawing.Point(280, 30)
        Me.PictureBoxField844.Name = "PictureBoxField844"
        Me.PictureBoxField844.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField844.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField844.TabIndex = 2684
        Me.PictureBoxField844.TabStop = False
        '
        'PictureBoxField845
        '
        Me.PictureBoxField845.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField845.Location = New System.Drawing.Point(280, 40)
        Me.PictureBoxField845.Name = "PictureBoxField845"
        Me.PictureBoxField845.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField845.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField845.TabIndex = 2685
        Me.PictureBoxField845.TabStop = False
        '
        'PictureBoxField846
        '
        Me.PictureBoxField846.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField846.Location = New System.Drawing.Point(280, 50)
        Me.PictureBoxField846.Name = "PictureBoxField846"
        Me.PictureBoxField846.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField846.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField846.TabIndex = 2686
        Me.PictureBoxField846.TabStop = False
        '
        'PictureBoxField847
        '
        Me.PictureBoxField847.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField847.Location = New System.Drawing.Point(280, 60)
        Me.PictureBoxField847.Name = "PictureBoxField847"
        Me.PictureBoxField847.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField847.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField847.TabIndex = 2687
        Me.PictureBoxField847.TabStop = False
        '
        'PictureBoxField848
        '
        Me.PictureBoxField848.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField848.Location = New System.Drawing.Point(280, 70)
        Me.PictureBoxField848.Name = "PictureBoxField848"
        Me.PictureBoxField848.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField848.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField848.TabIndex = 2688
        Me.PictureBoxField848.TabStop = False
        '
        'PictureBoxField849
        '
        Me.PictureBoxField849.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField849.Location = New System.Drawing.Point(280, 80)
        Me.PictureBoxField849.Name = "PictureBoxField849"
        Me.PictureBoxField849.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField849.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField849.TabIndex = 2689
        Me.PictureBoxField849.TabStop = False
        '
        'PictureBoxField850
        '
        Me.PictureBoxField850.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField850.Location = New System.Drawing.Point(280, 90)
        Me.PictureBoxField850.Name = "PictureBoxField850"
        Me.PictureBoxField850.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField850.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField850.TabIndex = 2690
        Me.PictureBoxField850.TabStop = False
        '
        'PictureBoxField851
        '
        Me.PictureBoxField851.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField851.Location = New System.Drawing.Point(280, 100)
        Me.PictureBoxField851.Name = "PictureBoxField851"
        Me.PictureBoxField851.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField851.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField851.TabIndex = 2691
        Me.PictureBoxField851.TabStop = False
        '
        'PictureBoxField852
        '
        Me.PictureBoxField852.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField852.Location = New System.Drawing.Point(280, 110)
        Me.PictureBoxField852.Name = "PictureBoxField852"
        Me.PictureBoxField852.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField852.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField852.TabIndex = 2692
        Me.PictureBoxField852.TabStop = False
        '
        'PictureBoxField853
        '
        Me.PictureBoxField853.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField853.Location = New System.Drawing.Point(280, 120)
        Me.PictureBoxField853.Name = "PictureBoxField853"
        Me.PictureBoxField853.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField853.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField853.TabIndex = 2693
        Me.PictureBoxField853.TabStop = False
        '
        'PictureBoxField854
        '
        Me.PictureBoxField854.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField854.Location = New System.Drawing.Point(280, 130)
        Me.PictureBoxField854.Name = "PictureBoxField854"
        Me.PictureBoxField854.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField854.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField854.TabIndex = 2694
        Me.PictureBoxField854.TabStop = False
        '
        'PictureBoxField855
        '
        Me.PictureBoxField855.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField855.Location = New System.Drawing.Point(280, 140)
        Me.PictureBoxField855.Name = "PictureBoxField855"
        Me.PictureBoxField855.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField855.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField855.TabIndex = 2695
        Me.PictureBoxField855.TabStop = False
        '
        'PictureBoxField856
        '
        Me.PictureBoxField856.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField856.Location = New System.Drawing.Point(280, 150)
        Me.PictureBoxField856.Name = "PictureBoxField856"
        Me.PictureBoxField856.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField856.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField856.TabIndex = 2696
        Me.PictureBoxField856.TabStop = False
        '
        'PictureBoxField857
        '
        Me.PictureBoxField857.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField857.Location = New System.Drawing.Point(280, 160)
        Me.PictureBoxField857.Name = "PictureBoxField857"
        Me.PictureBoxField857.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField857.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField857.TabIndex = 2697
        Me.PictureBoxField857.TabStop = False
        '
        'PictureBoxField858
        '
        Me.PictureBoxField858.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField858.Location = New System.Drawing.Point(280, 170)
        Me.PictureBoxField858.Name = "PictureBoxField858"
        Me.PictureBoxField858.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField858.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField858.TabIndex = 2698
        Me.PictureBoxField858.TabStop = False
        '
        'PictureBoxField859
        '
        Me.PictureBoxField859.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField859.Location = New System.Drawing.Point(280, 180)
        Me.PictureBoxField859.Name = "PictureBoxField859"
        Me.PictureBoxField859.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField859.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField859.TabIndex = 2699
        Me.PictureBoxField859.TabStop = False
        '
        'PictureBoxField860
        '
        Me.PictureBoxField860.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField860.Location = New System.Drawing.Point(280, 190)
        Me.PictureBoxField860.Name = "PictureBoxField860"
        Me.PictureBoxField860.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField860.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField860.TabIndex = 2700
        Me.PictureBoxField860.TabStop = False
        '
        'PictureBoxField861
        '
        Me.PictureBoxField861.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField861.Location = New System.Drawing.Point(280, 200)
        Me.PictureBoxField861.Name = "PictureBoxField861"
        Me.PictureBoxField861.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField861.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField861.TabIndex = 2701
        Me.PictureBoxField861.TabStop = False
        '
        'PictureBoxField862
        '
        Me.PictureBoxField862.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField862.Location = New System.Drawing.Point(280, 210)
        Me.PictureBoxField862.Name = "PictureBoxField862"
        Me.PictureBoxField862.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField862.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField862.TabIndex = 2702
        Me.PictureBoxField862.TabStop = False
        '
        'PictureBoxField863
        '
        Me.PictureBoxField863.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField863.Location = New System.Drawing.Point(280, 220)
        Me.PictureBoxField863.Name = "PictureBoxField863"
        Me.PictureBoxField863.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField863.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField863.TabIndex = 2703
        Me.PictureBoxField863.TabStop = False
        '
        'PictureBoxField864
        '
        Me.PictureBoxField864.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField864.Location = New System.Drawing.Point(280, 230)
        Me.PictureBoxField864.Name = "PictureBoxField864"
        Me.PictureBoxField864.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField864.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField864.TabIndex = 2704
        Me.PictureBoxField864.TabStop = False
        '
        'PictureBoxField865
        '
        Me.PictureBoxField865.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField865.Location = New System.Drawing.Point(280, 240)
        Me.PictureBoxField865.Name = "PictureBoxField865"
        Me.PictureBoxField865.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField865.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField865.TabIndex = 2705
        Me.PictureBoxField865.TabStop = False
        '
        'PictureBoxField866
        '
        Me.PictureBoxField866.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField866.Location = New System.Drawing.Point(280, 250)
        Me.PictureBoxField866.Name = "PictureBoxField866"
        Me.PictureBoxField866.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField866.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField866.TabIndex = 2706
        Me.PictureBoxField866.TabStop = False
        '
        'PictureBoxField867
        '
        Me.PictureBoxField867.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField867.Location = New System.Drawing.Point(280, 260)
        Me.PictureBoxField867.Name = "PictureBoxField867"
        Me.PictureBoxField867.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField867.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField867.TabIndex = 2707
        Me.PictureBoxField867.TabStop = False
        '
        'PictureBoxField868
        '
        Me.PictureBoxField868.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField868.Location = New System.Drawing.Point(280, 270)
        Me.PictureBoxField868.Name = "PictureBoxField868"
        Me.PictureBoxField868.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField868.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField868.TabIndex = 2708
        Me.PictureBoxField868.TabStop = False
        '
        'PictureBoxField869
        '
        Me.PictureBoxField869.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField869.Location = New System.Drawing.Point(280, 280)
        Me.PictureBoxField869.Name = "PictureBoxField869"
        Me.PictureBoxField869.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField869.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField869.TabIndex = 2709
        Me.PictureBoxField869.TabStop = False
        '
        'PictureBoxField870
        '
        Me.PictureBoxField870.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField870.Location = New System.Drawing.Point(280, 290)
        Me.PictureBoxField870.Name = "PictureBoxField870"
        Me.PictureBoxField870.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField870.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField870.TabIndex = 2710
        Me.PictureBoxField870.TabStop = False
        '
        'PictureBoxField871
        '
        Me.PictureBoxField871.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField871.Location = New System.Drawing.Point(290, 0)
        Me.PictureBoxField871.Name = "PictureBoxField871"
        Me.PictureBoxField871.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField871.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField871.TabIndex = 2711
        Me.PictureBoxField871.TabStop = False
        '
        'PictureBoxField872
        '
        Me.PictureBoxField872.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField872.Location = New System.Drawing.Point(290, 10)
        Me.PictureBoxField872.Name = "PictureBoxField872"
        Me.PictureBoxField872.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField872.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField872.TabIndex = 2712
        Me.PictureBoxField872.TabStop = False
        '
        'PictureBoxField873
        '
        Me.PictureBoxField873.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField873.Location = New System.Drawing.Point(290, 20)
        Me.PictureBoxField873.Name = "PictureBoxField873"
        Me.PictureBoxField873.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField873.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField873.TabIndex = 2713
        Me.PictureBoxField873.TabStop = False
        '
        'PictureBoxField874
        '
        Me.PictureBoxField874.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField874.Location = New System.Drawing.Point(290, 30)
        Me.PictureBoxField874.Name = "PictureBoxField874"
        Me.PictureBoxField874.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField874.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField874.TabIndex = 2714
        Me.PictureBoxField874.TabStop = False
        '
        'PictureBoxField875
        '
        Me.PictureBoxField875.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField875.Location = New System.Drawing.Point(290, 40)
        Me.PictureBoxField875.Name = "PictureBoxField875"
        Me.PictureBoxField875.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField875.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField875.TabIndex = 2715
        Me.PictureBoxField875.TabStop = False
        '
        'PictureBoxField876
        '
        Me.PictureBoxField876.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField876.Location = New System.Drawing.Point(290, 50)
        Me.PictureBoxField876.Name = "PictureBoxField876"
        Me.PictureBoxField876.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField876.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField876.TabIndex = 2716
        Me.PictureBoxField876.TabStop = False
        '
        'PictureBoxField877
        '
        Me.PictureBoxField877.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField877.Location = New System.Drawing.Point(290, 60)
        Me.PictureBoxField877.Name = "PictureBoxField877"
        Me.PictureBoxField877.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField877.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField877.TabIndex = 2717
        Me.PictureBoxField877.TabStop = False
        '
        'PictureBoxField878
        '
        Me.PictureBoxField878.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField878.Location = New System.Drawing.Point(290, 70)
        Me.PictureBoxField878.Name = "PictureBoxField878"
        Me.PictureBoxField878.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField878.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField878.TabIndex = 2718
        Me.PictureBoxField878.TabStop = False
        '
        'PictureBoxField879
        '
        Me.PictureBoxField879.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField879.Location = New System.Drawing.Point(290, 80)
        Me.PictureBoxField879.Name = "PictureBoxField879"
        Me.PictureBoxField879.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField879.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField879.TabIndex = 2719
        Me.PictureBoxField879.TabStop = False
        '
        'PictureBoxField880
        '
        Me.PictureBoxField880.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField880.Location = New System.Drawing.Point(290, 90)
        Me.PictureBoxField880.Name = "PictureBoxField880"
        Me.PictureBoxField880.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField880.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField880.TabIndex = 2720
        Me.PictureBoxField880.TabStop = False
        '
        'PictureBoxField881
        '
        Me.PictureBoxField881.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField881.Location = New System.Drawing.Point(290, 100)
        Me.PictureBoxField881.Name = "PictureBoxField881"
        Me.PictureBoxField881.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField881.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField881.TabIndex = 2721
        Me.PictureBoxField881.TabStop = False
        '
        'PictureBoxField882
        '
        Me.PictureBoxField882.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField882.Location = New System.Drawing.Point(290, 110)
        Me.PictureBoxField882.Name = "PictureBoxField882"
        Me.PictureBoxField882.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField882.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField882.TabIndex = 2722
        Me.PictureBoxField882.TabStop = False
        '
        'PictureBoxField883
        '
        Me.PictureBoxField883.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField883.Location = New System.Drawing.Point(290, 120)
        Me.PictureBoxField883.Name = "PictureBoxField883"
        Me.PictureBoxField883.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField883.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField883.TabIndex = 2723
        Me.PictureBoxField883.TabStop = False
        '
        'PictureBoxField884
        '
        Me.PictureBoxField884.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField884.Location = New System.Drawing.Point(290, 130)
        Me.PictureBoxField884.Name = "PictureBoxField884"
        Me.PictureBoxField884.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField884.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField884.TabIndex = 2724
        Me.PictureBoxField884.TabStop = False
        '
        'PictureBoxField885
        '
        Me.PictureBoxField885.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField885.Location = New System.Drawing.Point(290, 140)
        Me.PictureBoxField885.Name = "PictureBoxField885"
        Me.PictureBoxField885.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField885.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField885.TabIndex = 2725
        Me.PictureBoxField885.TabStop = False
        '
        'PictureBoxField886
        '
        Me.PictureBoxField886.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField886.Location = New System.Drawing.Point(290, 150)
        Me.PictureBoxField886.Name = "PictureBoxField886"
        Me.PictureBoxField886.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField886.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField886.TabIndex = 2726
        Me.PictureBoxField886.TabStop = False
        '
        'PictureBoxField887
        '
        Me.PictureBoxField887.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField887.Location = New System.Drawing.Point(290, 160)
        Me.PictureBoxField887.Name = "PictureBoxField887"
        Me.PictureBoxField887.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField887.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField887.TabIndex = 2727
        Me.PictureBoxField887.TabStop = False
        '
        'PictureBoxField888
        '
        Me.PictureBoxField888.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField888.Location = New System.Drawing.Point(290, 170)
        Me.PictureBoxField888.Name = "PictureBoxField888"
        Me.PictureBoxField888.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField888.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField888.TabIndex = 2728
        Me.PictureBoxField888.TabStop = False
        '
        'PictureBoxField889
        '
        Me.PictureBoxField889.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField889.Location = New System.Drawing.Point(290, 180)
        Me.PictureBoxField889.Name = "PictureBoxField889"
        Me.PictureBoxField889.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField889.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField889.TabIndex = 2729
        Me.PictureBoxField889.TabStop = False
        '
        'PictureBoxField890
        '
        Me.PictureBoxField890.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField890.Location = New System.Drawing.Point(290, 190)
        Me.PictureBoxField890.Name = "PictureBoxField890"
        Me.PictureBoxField890.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField890.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField890.TabIndex = 2730
        Me.PictureBoxField890.TabStop = False
        '
        'PictureBoxField891
        '
        Me.PictureBoxField891.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField891.Location = New System.Drawing.Point(290, 200)
        Me.PictureBoxField891.Name = "PictureBoxField891"
        Me.PictureBoxField891.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField891.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField891.TabIndex = 2731
        Me.PictureBoxField891.TabStop = False
        '
        'PictureBoxField892
        '
        Me.PictureBoxField892.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField892.Location = New System.Drawing.Point(290, 210)
        Me.PictureBoxField892.Name = "PictureBoxField892"
        Me.PictureBoxField892.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField892.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField892.TabIndex = 2732
        Me.PictureBoxField892.TabStop = False
        '
        'PictureBoxField893
        '
        Me.PictureBoxField893.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField893.Location = New System.Drawing.Point(290, 220)
        Me.PictureBoxField893.Name = "PictureBoxField893"
        Me.PictureBoxField893.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField893.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField893.TabIndex = 2733
        Me.PictureBoxField893.TabStop = False
        '
        'PictureBoxField894
        '
        Me.PictureBoxField894.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField894.Location = New System.Drawing.Point(290, 230)
        Me.PictureBoxField894.Name = "PictureBoxField894"
        Me.PictureBoxField894.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField894.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField894.TabIndex = 2734
        Me.PictureBoxField894.TabStop = False
        '
        'PictureBoxField895
        '
        Me.PictureBoxField895.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField895.Location = New System.Drawing.Point(290, 240)
        Me.PictureBoxField895.Name = "PictureBoxField895"
        Me.PictureBoxField895.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField895.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField895.TabIndex = 2735
        Me.PictureBoxField895.TabStop = False
        '
        'PictureBoxField896
        '
        Me.PictureBoxField896.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField896.Location = New System.Drawing.Point(290, 250)
        Me.PictureBoxField896.Name = "PictureBoxField896"
        Me.PictureBoxField896.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField896.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField896.TabIndex = 2736
        Me.PictureBoxField896.TabStop = False
        '
        'PictureBoxField897
        '
        Me.PictureBoxField897.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField897.Location = New System.Drawing.Point(290, 260)
        Me.PictureBoxField897.Name = "PictureBoxField897"
        Me.PictureBoxField897.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField897.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField897.TabIndex = 2737
        Me.PictureBoxField897.TabStop = False
        '
        'PictureBoxField898
        '
        Me.PictureBoxField898.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField898.Location = New System.Drawing.Point(290, 270)
        Me.PictureBoxField898.Name = "PictureBoxField898"
        Me.PictureBoxField898.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField898.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField898.TabIndex = 2738
        Me.PictureBoxField898.TabStop = False
        '
        'PictureBoxField899
        '
        Me.PictureBoxField899.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField899.Location = New System.Drawing.Point(290, 280)
        Me.PictureBoxField899.Name = "PictureBoxField899"
        Me.PictureBoxField899.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField899.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField899.TabIndex = 2739
        Me.PictureBoxField899.TabStop = False
        '
        'PictureBoxField900
        '
        Me.PictureBoxField900.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField900.Location = New System.Drawing.Point(290, 290)
        Me.PictureBoxField900.Name = "PictureBoxField900"
        Me.PictureBoxField900.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField900.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField900.TabIndex = 2740
        Me.PictureBoxField900.TabStop = False
        '
        'PictureBoxField901
        '
        Me.PictureBoxField901.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField901.Location = New System.Drawing.Point(300, 0)
        Me.PictureBoxField901.Name = "PictureBoxField901"
        Me.PictureBoxField901.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField901.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField901.TabIndex = 2741
        Me.PictureBoxField901.TabStop = False
        '
        'PictureBoxField902
        '
        Me.PictureBoxField902.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField902.Location = New System.Drawing.Point(300, 10)
        Me.PictureBoxField902.Name = "PictureBoxField902"
        Me.PictureBoxField902.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField902.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField902.TabIndex = 2742
        Me.PictureBoxField902.TabStop = False
        '
        'PictureBoxField903
        '
        Me.PictureBoxField903.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField903.Location = New System.Drawing.Point(300, 20)
        Me.PictureBoxField903.Name = "PictureBoxField903"
        Me.PictureBoxField903.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField903.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField903.TabIndex = 2743
        Me.PictureBoxField903.TabStop = False
        '
        'PictureBoxField904
        '
        Me.PictureBoxField904.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField904.Location = New System.Drawing.Point(300, 30)
        Me.PictureBoxField904.Name = "PictureBoxField904"
        Me.PictureBoxField904.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField904.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField904.TabIndex = 2744
        Me.PictureBoxField904.TabStop = False
        '
        'PictureBoxField905
        '
        Me.PictureBoxField905.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField905.Location = New System.Drawing.Point(300, 40)
        Me.PictureBoxField905.Name = "PictureBoxField905"
        Me.PictureBoxField905.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField905.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField905.TabIndex = 2745
        Me.PictureBoxField905.TabStop = False
        '
        'PictureBoxField906
        '
        Me.PictureBoxField906.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField906.Location = New System.Drawing.Point(300, 50)
        Me.PictureBoxField906.Name = "PictureBoxField906"
        Me.PictureBoxField906.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField906.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField906.TabIndex = 2746
        Me.PictureBoxField906.TabStop = False
        '
        'PictureBoxField907
        '
        Me.PictureBoxField907.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField907.Location = New System.Drawing.Point(300, 60)
        Me.PictureBoxField907.Name = "PictureBoxField907"
        Me.PictureBoxField907.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField907.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField907.TabIndex = 2747
        Me.PictureBoxField907.TabStop = False
        '
        'PictureBoxField908
        '
        Me.PictureBoxField908.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField908.Location = New System.Drawing.Point(300, 70)
        Me.PictureBoxField908.Name = "PictureBoxField908"
        Me.PictureBoxField908.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField908.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField908.TabIndex = 2748
        Me.PictureBoxField908.TabStop = False
        '
        'PictureBoxField909
        '
        Me.PictureBoxField909.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField909.Location = New System.Drawing.Point(300, 80)
        Me.PictureBoxField909.Name = "PictureBoxField909"
        Me.PictureBoxField909.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField909.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField909.TabIndex = 2749
        Me.PictureBoxField909.TabStop = False
        '
        'PictureBoxField910
        '
        Me.PictureBoxField910.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField910.Location = New System.Drawing.Point(300, 90)
        Me.PictureBoxField910.Name = "PictureBoxField910"
        Me.PictureBoxField910.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField910.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField910.TabIndex = 2750
        Me.PictureBoxField910.TabStop = False
        '
        'PictureBoxField911
        '
        Me.PictureBoxField911.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField911.Location = New System.Drawing.Point(300, 100)
        Me.PictureBoxField911.Name = "PictureBoxField911"
        Me.PictureBoxField911.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField911.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField911.TabIndex = 2751
        Me.PictureBoxField911.TabStop = False
        '
        'PictureBoxField912
        '
        Me.PictureBoxField912.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField912.Location = New System.Drawing.Point(300, 110)
        Me.PictureBoxField912.Name = "PictureBoxField912"
        Me.PictureBoxField912.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField912.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField912.TabIndex = 2752
        Me.PictureBoxField912.TabStop = False
        '
        'PictureBoxField913
        '
        Me.PictureBoxField913.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField913.Location = New System.Drawing.Point(300, 120)
        Me.PictureBoxField913.Name = "PictureBoxField913"
        Me.PictureBoxField913.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField913.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField913.TabIndex = 2753
        Me.PictureBoxField913.TabStop = False
        '
        'PictureBoxField914
        '
        Me.PictureBoxField914.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField914.Location = New System.Drawing.Point(300, 130)
        Me.PictureBoxField914.Name = "PictureBoxField914"
        Me.PictureBoxField914.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField914.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField914.TabIndex = 2754
        Me.PictureBoxField914.TabStop = False
        '
        'PictureBoxField915
        '
        Me.PictureBoxField915.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField915.Location = New System.Drawing.Point(300, 140)
        Me.PictureBoxField915.Name = "PictureBoxField915"
        Me.PictureBoxField915.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField915.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField915.TabIndex = 2755
        Me.PictureBoxField915.TabStop = False
        '
        'PictureBoxField916
        '
        Me.PictureBoxField916.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField916.Location = New System.Drawing.Point(300, 150)
        Me.PictureBoxField916.Name = "PictureBoxField916"
        Me.PictureBoxField916.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField916.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField916.TabIndex = 2756
        Me.PictureBoxField916.TabStop = False
        '
        'PictureBoxField917
        '
        Me.PictureBoxField917.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField917.Location = New System.Drawing.Point(300, 160)
        Me.PictureBoxField917.Name = "PictureBoxField917"
        Me.PictureBoxField917.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField917.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField917.TabIndex = 2757
        Me.PictureBoxField917.TabStop = False
        '
        'PictureBoxField918
        '
        Me.PictureBoxField918.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField918.Location = New System.Drawing.Point(300, 170)
        Me.PictureBoxField918.Name = "PictureBoxField918"
        Me.PictureBoxField918.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField918.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField918.TabIndex = 2758
        Me.PictureBoxField918.TabStop = False
        '
        'PictureBoxField919
        '
        Me.PictureBoxField919.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField919.Location = New System.Drawing.Point(300, 180)
        Me.PictureBoxField919.Name = "PictureBoxField919"
        Me.PictureBoxField919.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField919.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField919.TabIndex = 2759
        Me.PictureBoxField919.TabStop = False
        '
        'PictureBoxField920
        '
        Me.PictureBoxField920.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField920.Location = New System.Drawing.Point(300, 190)
        Me.PictureBoxField920.Name = "PictureBoxField920"
        Me.PictureBoxField920.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField920.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField920.TabIndex = 2760
        Me.PictureBoxField920.TabStop = False
        '
        'PictureBoxField921
        '
        Me.PictureBoxField921.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField921.Location = New System.Drawing.Point(300, 200)
        Me.PictureBoxField921.Name = "PictureBoxField921"
        Me.PictureBoxField921.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField921.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField921.TabIndex = 2761
        Me.PictureBoxField921.TabStop = False
        '
        'PictureBoxField922
        '
        Me.PictureBoxField922.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField922.Location = New System.Drawing.Point(300, 210)
        Me.PictureBoxField922.Name = "PictureBoxField922"
        Me.PictureBoxField922.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField922.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField922.TabIndex = 2762
        Me.PictureBoxField922.TabStop = False
        '
        'PictureBoxField923
        '
        Me.PictureBoxField923.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField923.Location = New System.Drawing.Point(300, 220)
        Me.PictureBoxField923.Name = "PictureBoxField923"
        Me.PictureBoxField923.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField923.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField923.TabIndex = 2763
        Me.PictureBoxField923.TabStop = False
        '
        'PictureBoxField924
        '
        Me.PictureBoxField924.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField924.Location = New System.Drawing.Point(300, 230)
        Me.PictureBoxField924.Name = "PictureBoxField924"
        Me.PictureBoxField924.Size = New System.Drawing.Size(10, 10)
    End Sub
End Class
