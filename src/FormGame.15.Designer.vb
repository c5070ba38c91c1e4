Partial Class FormGame
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        '
        'PictureBoxField924
        '
        Me.PictureBoxField924.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField924.TabIndex = 2764
        Me.PictureBoxField924.TabStop = False
        '
        'PictureBoxField925
        '
        Me.PictureBoxField925.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField925.Location = New System.Drawing.Point(300, 240)
        Me.PictureBoxField925.Name = "PictureBoxField925"
        Me.PictureBoxField925.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField925.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField925.TabIndex = 2765
        Me.PictureBoxField925.TabStop = False
        '
        'PictureBoxField926
        '
        Me.PictureBoxField926.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField926.Location = New System.Drawing.Point(300, 250)
        Me.PictureBoxField926.Name = "PictureBoxField926"
        Me.PictureBoxField926.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField926.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField926.TabIndex = 2766
        Me.PictureBoxField926.TabStop = False
        '
        'PictureBoxField927
        '
        Me.PictureBoxField927.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField927.Location = New System.Drawing.Point(300, 260)
        Me.PictureBoxField927.Name = "PictureBoxField927"
        Me.PictureBoxField927.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField927.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField927.TabIndex = 2767
        Me.PictureBoxField927.TabStop = False
        '
        'PictureBoxField928
        '
        Me.PictureBoxField928.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField928.Location = New System.Drawing.Point(300, 270)
        Me.PictureBoxField928.Name = "PictureBoxField928"
        Me.PictureBoxField928.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField928.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField928.TabIndex = 2768
        Me.PictureBoxField928.TabStop = False
        '
        'PictureBoxField929
        '
        Me.PictureBoxField929.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField929.Location = New System.Drawing.Point(300, 280)
        Me.PictureBoxField929.Name = "PictureBoxField929"
        Me.PictureBoxField929.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField929.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField929.TabIndex = 2769
        Me.PictureBoxField929.TabStop = False
        '
        'PictureBoxField930
        '
        Me.PictureBoxField930.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField930.Location = New System.Drawing.Point(300, 290)
        Me.PictureBoxField930.Name = "PictureBoxField930"
        Me.PictureBoxField930.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField930.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField930.TabIndex = 2770
        Me.PictureBoxField930.TabStop = False
        '
        'PictureBoxField931
        '
        Me.PictureBoxField931.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField931.Location = New System.Drawing.Point(310, 0)
        Me.PictureBoxField931.Name = "PictureBoxField931"
        Me.PictureBoxField931.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField931.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField931.TabIndex = 2771
        Me.PictureBoxField931.TabStop = False
        '
        'PictureBoxField932
        '
        Me.PictureBoxField932.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField932.Location = New System.Drawing.Point(310, 10)
        Me.PictureBoxField932.Name = "PictureBoxField932"
        Me.PictureBoxField932.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField932.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField932.TabIndex = 2772
        Me.PictureBoxField932.TabStop = False
        '
        'PictureBoxField933
        '
        Me.PictureBoxField933.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField933.Location = New System.Drawing.Point(310, 20)
        Me.PictureBoxField933.Name = "PictureBoxField933"
        Me.PictureBoxField933.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField933.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField933.TabIndex = 2773
        Me.PictureBoxField933.TabStop = False
        '
        'PictureBoxField934
        '
        Me.PictureBoxField934.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField934.Location = New System.Drawing.Point(310, 30)
        Me.PictureBoxField934.Name = "PictureBoxField934"
        Me.PictureBoxField934.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField934.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField934.TabIndex = 2774
        Me.PictureBoxField934.TabStop = False
        '
        'PictureBoxField935
        '
        Me.PictureBoxField935.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField935.Location = New System.Drawing.Point(310, 40)
        Me.PictureBoxField935.Name = "PictureBoxField935"
        Me.PictureBoxField935.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField935.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField935.TabIndex = 2775
        Me.PictureBoxField935.TabStop = False
        '
        'PictureBoxField936
        '
        Me.PictureBoxField936.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField936.Location = New System.Drawing.Point(310, 50)
        Me.PictureBoxField936.Name = "PictureBoxField936"
        Me.PictureBoxField936.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField936.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField936.TabIndex = 2776
        Me.PictureBoxField936.TabStop = False
        '
        'PictureBoxField937
        '
        Me.PictureBoxField937.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField937.Location = New System.Drawing.Point(310, 60)
        Me.PictureBoxField937.Name = "PictureBoxField937"
        Me.PictureBoxField937.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField937.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField937.TabIndex = 2777
        Me.PictureBoxField937.TabStop = False
        '
        'PictureBoxField938
        '
        Me.PictureBoxField938.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField938.Location = New System.Drawing.Point(310, 70)
        Me.PictureBoxField938.Name = "PictureBoxField938"
        Me.PictureBoxField938.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField938.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField938.TabIndex = 2778
        Me.PictureBoxField938.TabStop = False
        '
        'PictureBoxField939
        '
        Me.PictureBoxField939.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField939.Location = New System.Drawing.Point(310, 80)
        Me.PictureBoxField939.Name = "PictureBoxField939"
        Me.PictureBoxField939.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField939.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField939.TabIndex = 2779
        Me.PictureBoxField939.TabStop = False
        '
        'PictureBoxField940
        '
        Me.PictureBoxField940.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField940.Location = New System.Drawing.Point(310, 90)
        Me.PictureBoxField940.Name = "PictureBoxField940"
        Me.PictureBoxField940.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField940.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField940.TabIndex = 2780
        Me.PictureBoxField940.TabStop = False
        '
        'PictureBoxField941
        '
        Me.PictureBoxField941.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField941.Location = New System.Drawing.Point(310, 100)
        Me.PictureBoxField941.Name = "PictureBoxField941"
        Me.PictureBoxField941.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField941.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField941.TabIndex = 2781
        Me.PictureBoxField941.TabStop = False
        '
        'PictureBoxField942
        '
        Me.PictureBoxField942.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField942.Location = New System.Drawing.Point(310, 110)
        Me.PictureBoxField942.Name = "PictureBoxField942"
        Me.PictureBoxField942.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField942.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField942.TabIndex = 2782
        Me.PictureBoxField942.TabStop = False
        '
        'PictureBoxField943
        '
        Me.PictureBoxField943.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField943.Location = New System.Drawing.Point(310, 120)
        Me.PictureBoxField943.Name = "PictureBoxField943"
        Me.PictureBoxField943.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField943.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField943.TabIndex = 2783
        Me.PictureBoxField943.TabStop = False
        '
        'PictureBoxField944
        '
        Me.PictureBoxField944.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField944.Location = New System.Drawing.Point(310, 130)
        Me.PictureBoxField944.Name = "PictureBoxField944"
        Me.PictureBoxField944.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField944.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField944.TabIndex = 2784
        Me.PictureBoxField944.TabStop = False
        '
        'PictureBoxField945
        '
        Me.PictureBoxField945.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField945.Location = New System.Drawing.Point(310, 140)
        Me.PictureBoxField945.Name = "PictureBoxField945"
        Me.PictureBoxField945.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField945.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField945.TabIndex = 2785
        Me.PictureBoxField945.TabStop = False
        '
        'PictureBoxField946
        '
        Me.PictureBoxField946.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField946.Location = New System.Drawing.Point(310, 150)
        Me.PictureBoxField946.Name = "PictureBoxField946"
        Me.PictureBoxField946.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField946.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField946.TabIndex = 2786
        Me.PictureBoxField946.TabStop = False
        '
        'PictureBoxField947
        '
        Me.PictureBoxField947.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField947.Location = New System.Drawing.Point(310, 160)
        Me.PictureBoxField947.Name = "PictureBoxField947"
        Me.PictureBoxField947.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField947.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField947.TabIndex = 2787
        Me.PictureBoxField947.TabStop = False
        '
        'PictureBoxField948
        '
        Me.PictureBoxField948.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField948.Location = New System.Drawing.Point(310, 170)
        Me.PictureBoxField948.Name = "PictureBoxField948"
        Me.PictureBoxField948.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField948.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField948.TabIndex = 2788
        Me.PictureBoxField948.TabStop = False
        '
        'PictureBoxField949
        '
        Me.PictureBoxField949.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField949.Location = New System.Drawing.Point(310, 180)
        Me.PictureBoxField949.Name = "PictureBoxField949"
        Me.PictureBoxField949.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField949.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField949.TabIndex = 2789
        Me.PictureBoxField949.TabStop = False
        '
        'PictureBoxField950
        '
        Me.PictureBoxField950.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField950.Location = New System.Drawing.Point(310, 190)
        Me.PictureBoxField950.Name = "PictureBoxField950"
        Me.PictureBoxField950.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField950.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField950.TabIndex = 2790
        Me.PictureBoxField950.TabStop = False
        '
        'PictureBoxField951
        '
        Me.PictureBoxField951.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField951.Location = New System.Drawing.Point(310, 200)
        Me.PictureBoxField951.Name = "PictureBoxField951"
        Me.PictureBoxField951.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField951.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField951.TabIndex = 2791
        Me.PictureBoxField951.TabStop = False
        '
        'PictureBoxField952
        '
        Me.PictureBoxField952.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField952.Location = New System.Drawing.Point(310, 210)
        Me.PictureBoxField952.Name = "PictureBoxField952"
        Me.PictureBoxField952.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField952.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField952.TabIndex = 2792
        Me.PictureBoxField952.TabStop = False
        '
        'PictureBoxField953
        '
        Me.PictureBoxField953.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField953.Location = New System.Drawing.Point(310, 220)
        Me.PictureBoxField953.Name = "PictureBoxField953"
        Me.PictureBoxField953.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField953.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField953.TabIndex = 2793
        Me.PictureBoxField953.TabStop = False
        '
        'PictureBoxField954
        '
        Me.PictureBoxField954.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField954.Location = New System.Drawing.Point(310, 230)
        Me.PictureBoxField954.Name = "PictureBoxField954"
        Me.PictureBoxField954.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField954.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField954.TabIndex = 2794
        Me.PictureBoxField954.TabStop = False
        '
        'PictureBoxField955
        '
        Me.PictureBoxField955.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField955.Location = New System.Drawing.Point(310, 240)
        Me.PictureBoxField955.Name = "PictureBoxField955"
        Me.PictureBoxField955.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField955.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField955.TabIndex = 2795
        Me.PictureBoxField955.TabStop = False
        '
        'PictureBoxField956
        '
        Me.PictureBoxField956.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField956.Location = New System.Drawing.Point(310, 250)
        Me.PictureBoxField956.Name = "PictureBoxField956"
        Me.PictureBoxField956.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField956.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField956.TabIndex = 2796
        Me.PictureBoxField956.TabStop = False
        '
        'PictureBoxField957
        '
        Me.PictureBoxField957.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField957.Location = New System.Drawing.Point(310, 260)
        Me.PictureBoxField957.Name = "PictureBoxField957"
        Me.PictureBoxField957.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField957.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField957.TabIndex = 2797
        Me.PictureBoxField957.TabStop = False
        '
        'PictureBoxField958
        '
        Me.PictureBoxField958.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField958.Location = New System.Drawing.Point(310, 270)
        Me.PictureBoxField958.Name = "PictureBoxField958"
        Me.PictureBoxField958.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField958.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField958.TabIndex = 2798
        Me.PictureBoxField958.TabStop = False
        '
        'PictureBoxField959
        '
        Me.PictureBoxField959.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField959.Location = New System.Drawing.Point(310, 280)
        Me.PictureBoxField959.Name = "PictureBoxField959"
        Me.PictureBoxField959.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField959.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField959.TabIndex = 2799
        Me.PictureBoxField959.TabStop = False
        '
        'PictureBoxField960
        '
        Me.PictureBoxField960.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField960.Location = New System.Drawing.Point(310, 290)
        Me.PictureBoxField960.Name = "PictureBoxField960"
        Me.PictureBoxField960.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField960.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField960.TabIndex = 2800
        Me.PictureBoxField960.TabStop = False
        '
        'PictureBoxField961
        '
        Me.PictureBoxField961.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField961.Location = New System.Drawing.Point(320, 0)
        Me.PictureBoxField961.Name = "PictureBoxField961"
        Me.PictureBoxField961.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField961.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField961.TabIndex = 2801
        Me.PictureBoxField961.TabStop = False
        '
        'PictureBoxField962
        '
        Me.PictureBoxField962.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField962.Location = New System.Drawing.Point(320, 10)
        Me.PictureBoxField962.Name = "PictureBoxField962"
        Me.PictureBoxField962.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField962.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField962.TabIndex = 2802
        Me.PictureBoxField962.TabStop = False
        '
        'PictureBoxField963
        '
        Me.PictureBoxField963.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField963.Location = New System.Drawing.Point(320, 20)
        Me.PictureBoxField963.Name = "PictureBoxField963"
        Me.PictureBoxField963.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField963.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField963.TabIndex = 2803
        Me.PictureBoxField963.TabStop = False
        '
        'PictureBoxField964
        '
        Me.PictureBoxField964.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField964.Location = New System.Drawing.Point(320, 30)
        Me.PictureBoxField964.Name = "PictureBoxField964"
        Me.PictureBoxField964.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField964.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField964.TabIndex = 2804
        Me.PictureBoxField964.TabStop = False
        '
        'PictureBoxField965
        '
        Me.PictureBoxField965.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField965.Location = New System.Drawing.Point(320, 40)
        Me.PictureBoxField965.Name = "PictureBoxField965"
        Me.PictureBoxField965.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField965.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField965.TabIndex = 2805
        Me.PictureBoxField965.TabStop = False
        '
        'PictureBoxField966
        '
        Me.PictureBoxField966.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField966.Location = New System.Drawing.Point(320, 50)
        Me.PictureBoxField966.Name = "PictureBoxField966"
        Me.PictureBoxField966.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField966.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField966.TabIndex = 2806
        Me.PictureBoxField966.TabStop = False
        '
        'PictureBoxField967
        '
        Me.PictureBoxField967.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField967.Location = New System.Drawing.Point(320, 60)
        Me.PictureBoxField967.Name = "PictureBoxField967"
        Me.PictureBoxField967.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField967.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField967.TabIndex = 2807
        Me.PictureBoxField967.TabStop = False
        '
        'PictureBoxField968
        '
        Me.PictureBoxField968.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField968.Location = New System.Drawing.Point(320, 70)
        Me.PictureBoxField968.Name = "PictureBoxField968"
        Me.PictureBoxField968.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField968.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField968.TabIndex = 2808
        Me.PictureBoxField968.TabStop = False
        '
        'PictureBoxField969
        '
        Me.PictureBoxField969.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField969.Location = New System.Drawing.Point(320, 80)
        Me.PictureBoxField969.Name = "PictureBoxField969"
        Me.PictureBoxField969.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField969.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField969.TabIndex = 2809
        Me.PictureBoxField969.TabStop = False
        '
        'PictureBoxField970
        '
        Me.PictureBoxField970.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField970.Location = New System.Drawing.Point(320, 90)
        Me.PictureBoxField970.Name = "PictureBoxField970"
        Me.PictureBoxField970.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField970.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField970.TabIndex = 2810
        Me.PictureBoxField970.TabStop = False
        '
        'PictureBoxField971
        '
        Me.PictureBoxField971.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField971.Location = New System.Drawing.Point(320, 100)
        Me.PictureBoxField971.Name = "PictureBoxField971"
        Me.PictureBoxField971.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField971.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField971.TabIndex = 2811
        Me.PictureBoxField971.TabStop = False
        '
        'PictureBoxField972
        '
        Me.PictureBoxField972.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField972.Location = New System.Drawing.Point(320, 110)
        Me.PictureBoxField972.Name = "PictureBoxField972"
        Me.PictureBoxField972.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField972.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField972.TabIndex = 2812
        Me.PictureBoxField972.TabStop = False
        '
        'PictureBoxField973
        '
        Me.PictureBoxField973.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField973.Location = New System.Drawing.Point(320, 120)
        Me.PictureBoxField973.Name = "PictureBoxField973"
        Me.PictureBoxField973.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField973.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField973.TabIndex = 2813
        Me.PictureBoxField973.TabStop = False
        '
        'PictureBoxField974
        '
        Me.PictureBoxField974.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField974.Location = New System.Drawing.Point(320, 130)
        Me.PictureBoxField974.Name = "PictureBoxField974"
        Me.PictureBoxField974.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField974.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField974.TabIndex = 2814
        Me.PictureBoxField974.TabStop = False
        '
        'PictureBoxField975
        '
        Me.PictureBoxField975.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField975.Location = New System.Drawing.Point(320, 140)
        Me.PictureBoxField975.Name = "PictureBoxField975"
        Me.PictureBoxField975.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField975.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField975.TabIndex = 2815
        Me.PictureBoxField975.TabStop = False
        '
        'PictureBoxField976
        '
        Me.PictureBoxField976.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField976.Location = New System.Drawing.Point(320, 150)
        Me.PictureBoxField976.Name = "PictureBoxField976"
        Me.PictureBoxField976.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField976.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField976.TabIndex = 2816
        Me.PictureBoxField976.TabStop = False
        '
        'PictureBoxField977
        '
        Me.PictureBoxField977.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField977.Location = New System.Drawing.Point(320, 160)
        Me.PictureBoxField977.Name = "PictureBoxField977"
        Me.PictureBoxField977.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField977.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField977.TabIndex = 2817
        Me.PictureBoxField977.TabStop = False
        '
        'PictureBoxField978
        '
        Me.PictureBoxField978.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField978.Location = New System.Drawing.Point(320, 170)
        Me.PictureBoxField978.Name = "PictureBoxField978"
        Me.PictureBoxField978.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField978.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField978.TabIndex = 2818
        Me.PictureBoxField978.TabStop = False
        '
        'PictureBoxField979
        '
        Me.PictureBoxField979.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField979.Location = New System.Drawing.Point(320, 180)
        Me.PictureBoxField979.Name = "PictureBoxField979"
        Me.PictureBoxField979.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField979.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField979.TabIndex = 2819
        Me.PictureBoxField979.TabStop = False
        '
        'PictureBoxField980
        '
        Me.PictureBoxField980.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField980.Location = New System.Drawing.Point(320, 190)
        Me.PictureBoxField980.Name = "PictureBoxField980"
        Me.PictureBoxField980.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField980.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField980.TabIndex = 2820
        Me.PictureBoxField980.TabStop = False
        '
        'PictureBoxField981
        '
        Me.PictureBoxField981.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField981.Location = New System.Drawing.Point(320, 200)
        Me.PictureBoxField981.Name = "PictureBoxField981"
        Me.PictureBoxField981.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField981.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField981.TabIndex = 2821
        Me.PictureBoxField981.TabStop = False
        '
        'PictureBoxField982
        '
        Me.PictureBoxField982.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField982.Location = New System.Drawing.Point(320, 210)
        Me.PictureBoxField982.Name = "PictureBoxField982"
        Me.PictureBoxField982.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField982.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField982.TabIndex = 2822
        Me.PictureBoxField982.TabStop = False
        '
        'PictureBoxField983
        '
        Me.PictureBoxField983.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField983.Location = New System.Drawing.Point(320, 220)
        Me.PictureBoxField983.Name = "PictureBoxField983"
        Me.PictureBoxField983.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField983.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField983.TabIndex = 2823
        Me.PictureBoxField983.TabStop = False
        '
        'PictureBoxField984
        '
        Me.PictureBoxField984.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField984.Location = New System.Drawing.Point(320, 230)
        Me.PictureBoxField984.Name = "PictureBoxField984"
        Me.PictureBoxField984.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField984.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField984.TabIndex = 2824
        Me.PictureBoxField984.TabStop = False
        '
        'PictureBoxField985
        '
        Me.PictureBoxField985.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField985.Location = New System.Drawing.Point(320, 240)
        Me.PictureBoxField985.Name = "PictureBoxField985"
        Me.PictureBoxField985.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField985.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField985.TabIndex = 2825
        Me.PictureBoxField985.TabStop = False
        '
        'PictureBoxField986
        '
        Me.PictureBoxField986.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField986.Location = New System.Drawing.Point(320, 250)
        Me.PictureBoxField986.Name = "PictureBoxField986"
        Me.PictureBoxField986.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField986.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField986.TabIndex = 2826
        Me.PictureBoxField986.TabStop = False
        '
        'PictureBoxField987
        '
        Me.PictureBoxField987.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField987.Location = New System.Drawing.Point(320, 260)
        Me.PictureBoxField987.Name = "PictureBoxField987"
        Me.PictureBoxField987.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField987.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField987.TabIndex = 2827
        Me.PictureBoxField987.TabStop = False
        '
        'PictureBoxField988
        '
        Me.PictureBoxField988.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField988.Location = New System.Drawing.Point(320, 270)
        Me.PictureBoxField988.Name = "PictureBoxField988"
        Me.PictureBoxField988.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField988.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField988.TabIndex = 2828
        Me.PictureBoxField988.TabStop = False
        '
        'PictureBoxField989
        '
        Me.PictureBoxField989.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField989.Location = New System.Drawing.Point(320, 280)
        Me.PictureBoxField989.Name = "PictureBoxField989"
        Me.PictureBoxField989.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField989.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField989.TabIndex = 2829
        Me.PictureBoxField989.TabStop = False
        '
        'PictureBoxField990
        '
        Me.PictureBoxField990.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField990.Location = New System.Drawing.Point(320, 290)
        Me.PictureBoxField990.Name = "PictureBoxField990"
        Me.PictureBoxField990.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField990.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField990.TabIndex = 2830
        Me.PictureBoxField990.TabStop = False
        '
        'PictureBoxField991
        '
        Me.PictureBoxField991.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField991.Location = New System.Drawing.Point(330, 0)
        Me.PictureBoxField991.Name = "PictureBoxField991"
        Me.PictureBoxField991.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField991.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField991.TabIndex = 2831
        Me.PictureBoxField991.TabStop = False
        '
        'PictureBoxField992
        '
        Me.PictureBoxField992.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField992.Location = New System.Drawing.Point(330, 10)
        Me.PictureBoxField992.Name = "PictureBoxField992"
        Me.PictureBoxField992.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField992.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField992.TabIndex = 2832
        Me.PictureBoxField992.TabStop = False
        '
        'PictureBoxField993
        '
        Me.PictureBoxField993.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField993.Location = New System.Drawing.Point(330, 20)
        Me.PictureBoxField993.Name = "PictureBoxField993"
        Me.PictureBoxField993.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField993.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField993.TabIndex = 2833
        Me.PictureBoxField993.TabStop = False
        '
        'PictureBoxField994
        '
        Me.PictureBoxField994.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField994.Location = New System.Drawing.Point(330, 30)
        Me.PictureBoxField994.Name = "PictureBoxField994"
        Me.PictureBoxField994.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField994.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField994.TabIndex = 2834
        Me.PictureBoxField994.TabStop = False
        '
        'PictureBoxField995
        '
        Me.PictureBoxField995.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField995.Location = New System.Drawing.Point(330, 40)
        Me.PictureBoxField995.Name = "PictureBoxField995"
        Me.PictureBoxField995.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField995.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField995.TabIndex = 2835
        Me.PictureBoxField995.TabStop = False
        '
        'PictureBoxField996
        '
        Me.PictureBoxField996.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField996.Location = New System.Drawing.Point(330, 50)
        Me.PictureBoxField996.Name = "PictureBoxField996"
        Me.PictureBoxField996.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField996.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField996.TabIndex = 2836
        Me.PictureBoxField996.TabStop = False
        '
        'PictureBoxField997
        '
        Me.PictureBoxField997.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField997.Location = New System.Drawing.Point(330, 60)
        Me.PictureBoxField997.Name = "PictureBoxField997"
        Me.PictureBoxField997.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField997.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField997.TabIndex = 2837
        Me.PictureBoxField997.TabStop = False
        '
        'PictureBoxField998
        '
        Me.PictureBoxField998.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField998.Location = New System.Drawing.Point(330, 70)
        Me.PictureBoxField998.Name = "PictureBoxField998"
        Me.PictureBoxField998.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField998.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField998.TabIndex = 2838
        Me.PictureBoxField998.TabStop = False
        '
        'PictureBoxField999
        '
        Me.PictureBoxField999.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField999.Location = New System.Drawing.Point(330, 80)
        Me.PictureBoxField999.Name = "PictureBoxField999"
        Me.PictureBoxField999.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField999.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField999.TabIndex = 2839
        Me.PictureBoxField999.TabStop = False
        '
        'PictureBoxField1000
        '
        Me.PictureBoxField1000.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1000.Location = New System.Drawing.Point(330, 90)
        Me.PictureBoxField1000.Name = "PictureBoxField1000"
        Me.PictureBoxField1000.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1000.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1000.TabIndex = 2840
        Me.PictureBoxField1000.TabStop = False
        '
        'PictureBoxField1001
        '
        Me.PictureBoxField1001.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1001.Location = New System.Drawing.Point(330, 100)
        Me.PictureBoxField1001.Name = "PictureBoxField1001"
        Me.PictureBoxField1001.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1001.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1001.TabIndex = 2841
        Me.PictureBoxField1001.TabStop = False
        '
        'PictureBoxField1002
        '
        Me.PictureBoxField1002.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1002.Location = New System.Drawing.Point(330, 110)
        Me.PictureBoxField1002.Name = "PictureBoxField1002"
        Me.PictureBoxField1002.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1002.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1002.TabIndex = 2842
        Me.PictureBoxField1002.TabStop = False
        '
        'PictureBoxField1003
        '
        Me.PictureBoxField1003.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1003.Location = New System.Drawing.Point(330, 120)
        Me.PictureBoxField1003.Name = "PictureBoxField1003"
        Me.PictureBoxField1003.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1003.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1003.TabIndex = 2843
        Me.PictureBoxField1003.TabStop = False
        '
        'PictureBoxField1004
        '
        Me.PictureBoxField1004.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1004.Location = New System.Drawing.Point(330, 130)
        Me.PictureBoxField1004.Name = "PictureBoxField1004"
        Me.PictureBoxField1004.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1004.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1004.TabIndex = 2844
        Me.PictureBoxField1004.TabStop = False
        '
        'PictureBoxField1005
        '
        Me.PictureBoxField1005.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1005.Location = New System.Drawing.Point(330, 140)
        Me.PictureBoxField1005.Name = "PictureBoxField1005"
        Me.PictureBoxField1005.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1005.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1005.TabIndex = 2845
        Me.PictureBoxField1005.TabStop = False
        '
        'PictureBoxField1006
        '
        Me.PictureBoxField1006.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1006.Location = New System.Drawing.Point(330, 150)
        Me.PictureBoxField1006.Name = "PictureBoxField1006"
        Me.PictureBoxField1006.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1006.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1006.TabIndex = 2846
        Me.PictureBoxField1006.TabStop = False
        '
        'PictureBoxField1007
        '
        Me.PictureBoxField1007.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1007.Location = New System.Drawing.Point(330, 160)
        Me.PictureBoxField1007.Name = "PictureBoxField1007"
        Me.PictureBoxField1007.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1007.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1007.TabIndex = 2847
        Me.PictureBoxField1007.TabStop = False
        '
        'PictureBoxField1008
        '
        Me.PictureBoxField1008.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1008.Location = New System.Drawing.Point(330, 170)
        Me.PictureBoxField1008.Name = "PictureBoxField1008"
        Me.PictureBoxField1008.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1008.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1008.TabIndex = 2848
        Me.PictureBoxField1008.TabStop = False
        '
        'PictureBoxField1009
        '
        Me.PictureBoxField1009.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1009.Location = New System.Drawing.Point(330, 180)
        Me.PictureBoxField1009.Name = "PictureBoxField1009"
        Me.PictureBoxField1009.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1009.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1009.TabIndex = 2849
        Me.PictureBoxField1009.TabStop = False
        '
        'PictureBoxField1010
        '
        Me.PictureBoxField1010.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1010.Location = New System.Drawing.Point(330, 190)
        Me.PictureBoxField1010.Name = "PictureBoxField1010"
        Me.PictureBoxField1010.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1010.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1010.TabIndex = 2850
        Me.PictureBoxField1010.TabStop = False
        '
        'PictureBoxField1011
        '
        Me.PictureBoxField1011.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1011.Location = New System.Drawing.Point(330, 200)
        Me.PictureBoxField1011.Name = "PictureBoxField1011"
        Me.PictureBoxField1011.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1011.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1011.TabIndex = 2851
        Me.PictureBoxField1011.TabStop = False
        '
        'PictureBoxField1012
        '
        Me.PictureBoxField1012.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1012.Location = New System.Drawing.Point(330, 210)
        Me.PictureBoxField1012.Name = "PictureBoxField1012"
        Me.PictureBoxField1012.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1012.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1012.TabIndex = 2852
        Me.PictureBoxField1012.TabStop = False
        '
        'PictureBoxField1013
        '
        Me.PictureBoxField1013.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1013.Location = New System.Drawing.Point(330, 220)
        Me.PictureBoxField1013.Name = "PictureBoxField1013"
        Me.PictureBoxField1013.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1013.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1013.TabIndex = 2853
        Me.PictureBoxField1013.TabStop = False
        '
        'PictureBoxField1014
        '
        Me.PictureBoxField1014.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1014.Location = New System.Drawing.Point(330, 230)
        Me.PictureBoxField1014.Name = "PictureBoxField1014"
        Me.PictureBoxField1014.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1014.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1014.TabIndex = 2854
        Me.PictureBoxField1014.TabStop = False
        '
        'PictureBoxField1015
        '
        Me.PictureBoxField1015.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1015.Location = New System.Drawing.Point(330, 240)
        Me.PictureBoxField1015.Name = "PictureBoxField1015"
        Me.PictureBoxField1015.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1015.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1015.TabIndex = 2855
        Me.PictureBoxField1015.TabStop = False
        '
        'PictureBoxField1016
        '
        Me.PictureBoxField1016.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1016.Location = New System.Drawing.Point(330, 250)
        Me.PictureBoxField1016.Name = "PictureBoxField1016"
        Me.PictureBoxField1016.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1016.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1016.TabIndex = 2856
        Me.PictureBoxField1016.TabStop = False
        '
        'PictureBoxField1017
        '
        Me.PictureBoxField1017.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1017.Location = New System.Drawing.Point(330, 260)
        Me.PictureBoxField1017.Name = "PictureBoxField1017"
        Me.PictureBoxField1017.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1017.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1017.TabIndex = 2857
        Me.PictureBoxField1017.TabStop = False
        '
        'PictureBoxField1018
        '
        Me.PictureBoxField1018.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1018.Location = New System.Drawing.Point(330, 270)
        Me.PictureBoxField1018.Name = "PictureBoxField1018"
        Me.PictureBoxField1018.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1018.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1018.TabIndex = 2858
        Me.PictureBoxField1018.TabStop = False
        '
        'PictureBoxField1019
        '
        Me.PictureBoxField1019.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1019.Location = New System.Drawing.Point(330, 280)
        Me.PictureBoxField1019.Name = "PictureBoxField1019"
        Me.PictureBoxField1019.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1019.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1019.TabIndex = 2859
        Me.PictureBoxField1019.TabStop = False
        '
        'PictureBoxField1020
        '
        Me.PictureBoxField1020.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1020.Location = New System.Drawing.Point(330, 290)
        Me.PictureBoxField1020.Name = "PictureBoxField1020"
        Me.PictureBoxField1020.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1020.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1020.TabIndex = 2860
        Me.PictureBoxField1020.TabStop = False
        '
        'PictureBoxField1021
        '
        Me.PictureBoxField1021.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1021.Location = New System.Drawing.Point(340, 0)
        Me.PictureBoxField1021.Name = "PictureBoxField1021"
        Me.PictureBoxField1021.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1021.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1021.TabIndex = 2861
        Me.PictureBoxField1021.TabStop = False
        '
        'PictureBoxField1022
        '
        Me.PictureBoxField1022.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1022.Location = New System.Drawing.Point(340, 10)
        Me.PictureBoxField1022.Name = "PictureBoxField1022"
        Me.PictureBoxField1022.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1022.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1022.TabIndex = 2862
        Me.PictureBoxField1022.TabStop = False
        '
        'PictureBoxField1023
        '
        Me.PictureBoxField1023.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1023.Location = New System.Drawing.Point(340, 20)
        Me.PictureBoxField1023.Name = "PictureBoxField1023"
        Me.PictureBoxField1023.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1023.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1023.TabIndex = 2863
        Me.PictureBoxField1023.TabStop = False
        '
        'PictureBoxField1024
        '
        Me.PictureBoxField1024.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1024.Location = New System.Drawing.Point(340, 30)
        Me.PictureBoxField1024.Name = "PictureBoxField1024"
        Me.PictureBoxField1024.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1024.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1024.TabIndex = 2864
        Me.PictureBoxField1024.TabStop = False
        '
        'PictureBoxField1025
        '
        Me.PictureBoxField1025.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1025.Location = New System.Drawing.Point(340, 40)
        Me.PictureBoxField1025.Name = "PictureBoxField1025"
        Me.PictureBoxField1025.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1025.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1025.TabIndex = 2865
        Me.PictureBoxField1025.TabStop = False
        '
        'PictureBoxField1026
        '
        Me.PictureBoxField1026.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1026.Location = New System.Drawing.Point(340, 50)
        Me.PictureBoxField1026.Name = "PictureBoxField1026"
        Me.PictureBoxField1026.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1026.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1026.TabIndex = 2866
        Me.PictureBoxField1026.TabStop = False
        '
        'PictureBoxField1027
        '
        Me.PictureBoxField1027.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1027.Location = New System.Drawing.Point(340, 60)
        Me.PictureBoxField1027.Name = "PictureBoxField1027"
        Me.PictureBoxField1027.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1027.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1027.TabIndex = 2867
        Me.PictureBoxField1027.TabStop = False
        '
        'PictureBoxField1028
        '
        Me.PictureBoxField1028.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1028.Location = New System.Drawing.Point(340, 70)
        Me.PictureBoxField1028.Name = "PictureBoxField1028"
        Me.PictureBoxField1028.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1028.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1028.TabIndex = 2868
        Me.PictureBoxField1028.TabStop = False
        '
        'PictureBoxField1029
        '
        Me.PictureBoxField1029.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1029.Location = New System.Drawing.Point(340, 80)
        Me.PictureBoxField1029.Name = "PictureBoxField1029"
        Me.PictureBoxField1029.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1029.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1029.TabIndex = 2869
        Me.PictureBoxField1029.TabStop = False
        '
        'PictureBoxField1030
        '
        Me.PictureBoxField1030.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1030.Location = New System.Drawing.Point(340, 90)
    End Sub

End Class
