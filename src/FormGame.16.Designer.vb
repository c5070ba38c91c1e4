Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'PictureBoxField1030
        '
        Me.PictureBoxField1030.Name = "PictureBoxField1030"
        Me.PictureBoxField1030.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1030.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1030.TabIndex = 2870
        Me.PictureBoxField1030.TabStop = False
        '
        'PictureBoxField1031
        '
        Me.PictureBoxField1031.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1031.Location = New System.Drawing.Point(340, 100)
        Me.PictureBoxField1031.Name = "PictureBoxField1031"
        Me.PictureBoxField1031.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1031.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1031.TabIndex = 2871
        Me.PictureBoxField1031.TabStop = False
        '
        'PictureBoxField1032
        '
        Me.PictureBoxField1032.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1032.Location = New System.Drawing.Point(340, 110)
        Me.PictureBoxField1032.Name = "PictureBoxField1032"
        Me.PictureBoxField1032.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1032.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1032.TabIndex = 2872
        Me.PictureBoxField1032.TabStop = False
        '
        'PictureBoxField1033
        '
        Me.PictureBoxField1033.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1033.Location = New System.Drawing.Point(340, 120)
        Me.PictureBoxField1033.Name = "PictureBoxField1033"
        Me.PictureBoxField1033.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1033.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1033.TabIndex = 2873
        Me.PictureBoxField1033.TabStop = False
        '
        'PictureBoxField1034
        '
        Me.PictureBoxField1034.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1034.Location = New System.Drawing.Point(340, 130)
        Me.PictureBoxField1034.Name = "PictureBoxField1034"
        Me.PictureBoxField1034.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1034.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1034.TabIndex = 2874
        Me.PictureBoxField1034.TabStop = False
        '
        'PictureBoxField1035
        '
        Me.PictureBoxField1035.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1035.Location = New System.Drawing.Point(340, 140)
        Me.PictureBoxField1035.Name = "PictureBoxField1035"
        Me.PictureBoxField1035.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1035.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1035.TabIndex = 2875
        Me.PictureBoxField1035.TabStop = False
        '
        'PictureBoxField1036
        '
        Me.PictureBoxField1036.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1036.Location = New System.Drawing.Point(340, 150)
        Me.PictureBoxField1036.Name = "PictureBoxField1036"
        Me.PictureBoxField1036.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1036.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1036.TabIndex = 2876
        Me.PictureBoxField1036.TabStop = False
        '
        'PictureBoxField1037
        '
        Me.PictureBoxField1037.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1037.Location = New System.Drawing.Point(340, 160)
        Me.PictureBoxField1037.Name = "PictureBoxField1037"
        Me.PictureBoxField1037.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1037.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1037.TabIndex = 2877
        Me.PictureBoxField1037.TabStop = False
        '
        'PictureBoxField1038
        '
        Me.PictureBoxField1038.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1038.Location = New System.Drawing.Point(340, 170)
        Me.PictureBoxField1038.Name = "PictureBoxField1038"
        Me.PictureBoxField1038.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1038.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1038.TabIndex = 2878
        Me.PictureBoxField1038.TabStop = False
        '
        'PictureBoxField1039
        '
        Me.PictureBoxField1039.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1039.Location = New System.Drawing.Point(340, 180)
        Me.PictureBoxField1039.Name = "PictureBoxField1039"
        Me.PictureBoxField1039.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1039.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1039.TabIndex = 2879
        Me.PictureBoxField1039.TabStop = False
        '
        'PictureBoxField1040
        '
        Me.PictureBoxField1040.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1040.Location = New System.Drawing.Point(340, 190)
        Me.PictureBoxField1040.Name = "PictureBoxField1040"
        Me.PictureBoxField1040.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1040.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1040.TabIndex = 2880
        Me.PictureBoxField1040.TabStop = False
        '
        'PictureBoxField1041
        '
        Me.PictureBoxField1041.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1041.Location = New System.Drawing.Point(340, 200)
        Me.PictureBoxField1041.Name = "PictureBoxField1041"
        Me.PictureBoxField1041.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1041.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1041.TabIndex = 2881
        Me.PictureBoxField1041.TabStop = False
        '
        'PictureBoxField1042
        '
        Me.PictureBoxField1042.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1042.Location = New System.Drawing.Point(340, 210)
        Me.PictureBoxField1042.Name = "PictureBoxField1042"
        Me.PictureBoxField1042.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1042.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1042.TabIndex = 2882
        Me.PictureBoxField1042.TabStop = False
        '
        'PictureBoxField1043
        '
        Me.PictureBoxField1043.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1043.Location = New System.Drawing.Point(340, 220)
        Me.PictureBoxField1043.Name = "PictureBoxField1043"
        Me.PictureBoxField1043.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1043.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1043.TabIndex = 2883
        Me.PictureBoxField1043.TabStop = False
        '
        'PictureBoxField1044
        '
        Me.PictureBoxField1044.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1044.Location = New System.Drawing.Point(340, 230)
        Me.PictureBoxField1044.Name = "PictureBoxField1044"
        Me.PictureBoxField1044.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1044.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1044.TabIndex = 2884
        Me.PictureBoxField1044.TabStop = False
        '
        'PictureBoxField1045
        '
        Me.PictureBoxField1045.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1045.Location = New System.Drawing.Point(340, 240)
        Me.PictureBoxField1045.Name = "PictureBoxField1045"
        Me.PictureBoxField1045.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1045.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1045.TabIndex = 2885
        Me.PictureBoxField1045.TabStop = False
        '
        'PictureBoxField1046
        '
        Me.PictureBoxField1046.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1046.Location = New System.Drawing.Point(340, 250)
        Me.PictureBoxField1046.Name = "PictureBoxField1046"
        Me.PictureBoxField1046.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1046.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1046.TabIndex = 2886
        Me.PictureBoxField1046.TabStop = False
        '
        'PictureBoxField1047
        '
        Me.PictureBoxField1047.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1047.Location = New System.Drawing.Point(340, 260)
        Me.PictureBoxField1047.Name = "PictureBoxField1047"
        Me.PictureBoxField1047.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1047.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1047.TabIndex = 2887
        Me.PictureBoxField1047.TabStop = False
        '
        'PictureBoxField1048
        '
        Me.PictureBoxField1048.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1048.Location = New System.Drawing.Point(340, 270)
        Me.PictureBoxField1048.Name = "PictureBoxField1048"
        Me.PictureBoxField1048.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1048.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1048.TabIndex = 2888
        Me.PictureBoxField1048.TabStop = False
        '
        'PictureBoxField1049
        '
        Me.PictureBoxField1049.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1049.Location = New System.Drawing.Point(340, 280)
        Me.PictureBoxField1049.Name = "PictureBoxField1049"
        Me.PictureBoxField1049.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1049.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1049.TabIndex = 2889
        Me.PictureBoxField1049.TabStop = False
        '
        'PictureBoxField1050
        '
        Me.PictureBoxField1050.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1050.Location = New System.Drawing.Point(340, 290)
        Me.PictureBoxField1050.Name = "PictureBoxField1050"
        Me.PictureBoxField1050.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1050.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1050.TabIndex = 2890
        Me.PictureBoxField1050.TabStop = False
        '
        'PictureBoxField1051
        '
        Me.PictureBoxField1051.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1051.Location = New System.Drawing.Point(350, 0)
        Me.PictureBoxField1051.Name = "PictureBoxField1051"
        Me.PictureBoxField1051.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1051.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1051.TabIndex = 2891
        Me.PictureBoxField1051.TabStop = False
        '
        'PictureBoxField1052
        '
        Me.PictureBoxField1052.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1052.Location = New System.Drawing.Point(350, 10)
        Me.PictureBoxField1052.Name = "PictureBoxField1052"
        Me.PictureBoxField1052.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1052.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1052.TabIndex = 2892
        Me.PictureBoxField1052.TabStop = False
        '
        'PictureBoxField1053
        '
        Me.PictureBoxField1053.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1053.Location = New System.Drawing.Point(350, 20)
        Me.PictureBoxField1053.Name = "PictureBoxField1053"
        Me.PictureBoxField1053.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1053.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1053.TabIndex = 2893
        Me.PictureBoxField1053.TabStop = False
        '
        'PictureBoxField1054
        '
        Me.PictureBoxField1054.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1054.Location = New System.Drawing.Point(350, 30)
        Me.PictureBoxField1054.Name = "PictureBoxField1054"
        Me.PictureBoxField1054.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1054.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1054.TabIndex = 2894
        Me.PictureBoxField1054.TabStop = False
        '
        'PictureBoxField1055
        '
        Me.PictureBoxField1055.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1055.Location = New System.Drawing.Point(350, 40)
        Me.PictureBoxField1055.Name = "PictureBoxField1055"
        Me.PictureBoxField1055.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1055.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1055.TabIndex = 2895
        Me.PictureBoxField1055.TabStop = False
        '
        'PictureBoxField1056
        '
        Me.PictureBoxField1056.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1056.Location = New System.Drawing.Point(350, 50)
        Me.PictureBoxField1056.Name = "PictureBoxField1056"
        Me.PictureBoxField1056.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1056.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1056.TabIndex = 2896
        Me.PictureBoxField1056.TabStop = False
        '
        'PictureBoxField1057
        '
        Me.PictureBoxField1057.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1057.Location = New System.Drawing.Point(350, 60)
        Me.PictureBoxField1057.Name = "PictureBoxField1057"
        Me.PictureBoxField1057.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1057.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1057.TabIndex = 2897
        Me.PictureBoxField1057.TabStop = False
        '
        'PictureBoxField1058
        '
        Me.PictureBoxField1058.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1058.Location = New System.Drawing.Point(350, 70)
        Me.PictureBoxField1058.Name = "PictureBoxField1058"
        Me.PictureBoxField1058.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1058.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1058.TabIndex = 2898
        Me.PictureBoxField1058.TabStop = False
        '
        'PictureBoxField1059
        '
        Me.PictureBoxField1059.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1059.Location = New System.Drawing.Point(350, 80)
        Me.PictureBoxField1059.Name = "PictureBoxField1059"
        Me.PictureBoxField1059.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1059.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1059.TabIndex = 2899
        Me.PictureBoxField1059.TabStop = False
        '
        'PictureBoxField1060
        '
        Me.PictureBoxField1060.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1060.Location = New System.Drawing.Point(350, 90)
        Me.PictureBoxField1060.Name = "PictureBoxField1060"
        Me.PictureBoxField1060.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1060.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1060.TabIndex = 2900
        Me.PictureBoxField1060.TabStop = False
        '
        'PictureBoxField1061
        '
        Me.PictureBoxField1061.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1061.Location = New System.Drawing.Point(350, 100)
        Me.PictureBoxField1061.Name = "PictureBoxField1061"
        Me.PictureBoxField1061.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1061.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1061.TabIndex = 2901
        Me.PictureBoxField1061.TabStop = False
        '
        'PictureBoxField1062
        '
        Me.PictureBoxField1062.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1062.Location = New System.Drawing.Point(350, 110)
        Me.PictureBoxField1062.Name = "PictureBoxField1062"
        Me.PictureBoxField1062.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1062.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1062.TabIndex = 2902
        Me.PictureBoxField1062.TabStop = False
        '
        'PictureBoxField1063
        '
        Me.PictureBoxField1063.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1063.Location = New System.Drawing.Point(350, 120)
        Me.PictureBoxField1063.Name = "PictureBoxField1063"
        Me.PictureBoxField1063.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1063.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1063.TabIndex = 2903
        Me.PictureBoxField1063.TabStop = False
        '
        'PictureBoxField1064
        '
        Me.PictureBoxField1064.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1064.Location = New System.Drawing.Point(350, 130)
        Me.PictureBoxField1064.Name = "PictureBoxField1064"
        Me.PictureBoxField1064.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1064.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1064.TabIndex = 2904
        Me.PictureBoxField1064.TabStop = False
        '
        'PictureBoxField1065
        '
        Me.PictureBoxField1065.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1065.Location = New System.Drawing.Point(350, 140)
        Me.PictureBoxField1065.Name = "PictureBoxField1065"
        Me.PictureBoxField1065.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1065.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1065.TabIndex = 2905
        Me.PictureBoxField1065.TabStop = False
        '
        'PictureBoxField1066
        '
        Me.PictureBoxField1066.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1066.Location = New System.Drawing.Point(350, 150)
        Me.PictureBoxField1066.Name = "PictureBoxField1066"
        Me.PictureBoxField1066.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1066.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1066.TabIndex = 2906
        Me.PictureBoxField1066.TabStop = False
        '
        'PictureBoxField1067
        '
        Me.PictureBoxField1067.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1067.Location = New System.Drawing.Point(350, 160)
        Me.PictureBoxField1067.Name = "PictureBoxField1067"
        Me.PictureBoxField1067.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1067.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1067.TabIndex = 2907
        Me.PictureBoxField1067.TabStop = False
        '
        'PictureBoxField1068
        '
        Me.PictureBoxField1068.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1068.Location = New System.Drawing.Point(350, 170)
        Me.PictureBoxField1068.Name = "PictureBoxField1068"
        Me.PictureBoxField1068.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1068.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1068.TabIndex = 2908
        Me.PictureBoxField1068.TabStop = False
        '
        'PictureBoxField1069
        '
        Me.PictureBoxField1069.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1069.Location = New System.Drawing.Point(350, 180)
        Me.PictureBoxField1069.Name = "PictureBoxField1069"
        Me.PictureBoxField1069.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1069.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1069.TabIndex = 2909
        Me.PictureBoxField1069.TabStop = False
        '
        'PictureBoxField1070
        '
        Me.PictureBoxField1070.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1070.Location = New System.Drawing.Point(350, 190)
        Me.PictureBoxField1070.Name = "PictureBoxField1070"
        Me.PictureBoxField1070.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1070.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1070.TabIndex = 2910
        Me.PictureBoxField1070.TabStop = False
        '
        'PictureBoxField1071
        '
        Me.PictureBoxField1071.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1071.Location = New System.Drawing.Point(350, 200)
        Me.PictureBoxField1071.Name = "PictureBoxField1071"
        Me.PictureBoxField1071.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1071.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1071.TabIndex = 2911
        Me.PictureBoxField1071.TabStop = False
        '
        'PictureBoxField1072
        '
        Me.PictureBoxField1072.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1072.Location = New System.Drawing.Point(350, 210)
        Me.PictureBoxField1072.Name = "PictureBoxField1072"
        Me.PictureBoxField1072.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1072.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1072.TabIndex = 2912
        Me.PictureBoxField1072.TabStop = False
        '
        'PictureBoxField1073
        '
        Me.PictureBoxField1073.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1073.Location = New System.Drawing.Point(350, 220)
        Me.PictureBoxField1073.Name = "PictureBoxField1073"
        Me.PictureBoxField1073.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1073.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1073.TabIndex = 2913
        Me.PictureBoxField1073.TabStop = False
        '
        'PictureBoxField1074
        '
        Me.PictureBoxField1074.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1074.Location = New System.Drawing.Point(350, 230)
        Me.PictureBoxField1074.Name = "PictureBoxField1074"
        Me.PictureBoxField1074.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1074.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1074.TabIndex = 2914
        Me.PictureBoxField1074.TabStop = False
        '
        'PictureBoxField1075
        '
        Me.PictureBoxField1075.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1075.Location = New System.Drawing.Point(350, 240)
        Me.PictureBoxField1075.Name = "PictureBoxField1075"
        Me.PictureBoxField1075.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1075.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1075.TabIndex = 2915
        Me.PictureBoxField1075.TabStop = False
        '
        'PictureBoxField1076
        '
        Me.PictureBoxField1076.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1076.Location = New System.Drawing.Point(350, 250)
        Me.PictureBoxField1076.Name = "PictureBoxField1076"
        Me.PictureBoxField1076.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1076.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1076.TabIndex = 2916
        Me.PictureBoxField1076.TabStop = False
        '
        'PictureBoxField1077
        '
        Me.PictureBoxField1077.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1077.Location = New System.Drawing.Point(350, 260)
        Me.PictureBoxField1077.Name = "PictureBoxField1077"
        Me.PictureBoxField1077.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1077.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1077.TabIndex = 2917
        Me.PictureBoxField1077.TabStop = False
        '
        'PictureBoxField1078
        '
        Me.PictureBoxField1078.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1078.Location = New System.Drawing.Point(350, 270)
        Me.PictureBoxField1078.Name = "PictureBoxField1078"
        Me.PictureBoxField1078.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1078.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1078.TabIndex = 2918
        Me.PictureBoxField1078.TabStop = False
        '
        'PictureBoxField1079
        '
        Me.PictureBoxField1079.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1079.Location = New System.Drawing.Point(350, 280)
        Me.PictureBoxField1079.Name = "PictureBoxField1079"
        Me.PictureBoxField1079.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1079.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1079.TabIndex = 2919
        Me.PictureBoxField1079.TabStop = False
        '
        'PictureBoxField1080
        '
        Me.PictureBoxField1080.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1080.Location = New System.Drawing.Point(350, 290)
        Me.PictureBoxField1080.Name = "PictureBoxField1080"
        Me.PictureBoxField1080.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1080.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1080.TabIndex = 2920
        Me.PictureBoxField1080.TabStop = False
        '
        'PictureBoxField1081
        '
        Me.PictureBoxField1081.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1081.Location = New System.Drawing.Point(360, 0)
        Me.PictureBoxField1081.Name = "PictureBoxField1081"
        Me.PictureBoxField1081.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1081.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1081.TabIndex = 2921
        Me.PictureBoxField1081.TabStop = False
        '
        'PictureBoxField1082
        '
        Me.PictureBoxField1082.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1082.Location = New System.Drawing.Point(360, 10)
        Me.PictureBoxField1082.Name = "PictureBoxField1082"
        Me.PictureBoxField1082.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1082.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1082.TabIndex = 2922
        Me.PictureBoxField1082.TabStop = False
        '
        'PictureBoxField1083
        '
        Me.PictureBoxField1083.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1083.Location = New System.Drawing.Point(360, 20)
        Me.PictureBoxField1083.Name = "PictureBoxField1083"
        Me.PictureBoxField1083.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1083.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1083.TabIndex = 2923
        Me.PictureBoxField1083.TabStop = False
        '
        'PictureBoxField1084
        '
        Me.PictureBoxField1084.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1084.Location = New System.Drawing.Point(360, 30)
        Me.PictureBoxField1084.Name = "PictureBoxField1084"
        Me.PictureBoxField1084.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1084.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1084.TabIndex = 2924
        Me.PictureBoxField1084.TabStop = False
        '
        'PictureBoxField1085
        '
        Me.PictureBoxField1085.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1085.Location = New System.Drawing.Point(360, 40)
        Me.PictureBoxField1085.Name = "PictureBoxField1085"
        Me.PictureBoxField1085.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1085.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1085.TabIndex = 2925
        Me.PictureBoxField1085.TabStop = False
        '
        'PictureBoxField1086
        '
        Me.PictureBoxField1086.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1086.Location = New System.Drawing.Point(360, 50)
        Me.PictureBoxField1086.Name = "PictureBoxField1086"
        Me.PictureBoxField1086.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1086.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1086.TabIndex = 2926
        Me.PictureBoxField1086.TabStop = False
        '
        'PictureBoxField1087
        '
        Me.PictureBoxField1087.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1087.Location = New System.Drawing.Point(360, 60)
        Me.PictureBoxField1087.Name = "PictureBoxField1087"
        Me.PictureBoxField1087.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1087.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1087.TabIndex = 2927
        Me.PictureBoxField1087.TabStop = False
        '
        'PictureBoxField1088
        '
        Me.PictureBoxField1088.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1088.Location = New System.Drawing.Point(360, 70)
        Me.PictureBoxField1088.Name = "PictureBoxField1088"
        Me.PictureBoxField1088.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1088.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1088.TabIndex = 2928
        Me.PictureBoxField1088.TabStop = False
        '
        'PictureBoxField1089
        '
        Me.PictureBoxField1089.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1089.Location = New System.Drawing.Point(360, 80)
        Me.PictureBoxField1089.Name = "PictureBoxField1089"
        Me.PictureBoxField1089.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1089.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1089.TabIndex = 2929
        Me.PictureBoxField1089.TabStop = False
        '
        'PictureBoxField1090
        '
        Me.PictureBoxField1090.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1090.Location = New System.Drawing.Point(360, 90)
        Me.PictureBoxField1090.Name = "PictureBoxField1090"
        Me.PictureBoxField1090.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1090.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1090.TabIndex = 2930
        Me.PictureBoxField1090.TabStop = False
        '
        'PictureBoxField1091
        '
        Me.PictureBoxField1091.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1091.Location = New System.Drawing.Point(360, 100)
        Me.PictureBoxField1091.Name = "PictureBoxField1091"
        Me.PictureBoxField1091.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1091.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1091.TabIndex = 2931
        Me.PictureBoxField1091.TabStop = False
        '
        'PictureBoxField1092
        '
        Me.PictureBoxField1092.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1092.Location = New System.Drawing.Point(360, 110)
        Me.PictureBoxField1092.Name = "PictureBoxField1092"
        Me.PictureBoxField1092.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1092.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1092.TabIndex = 2932
        Me.PictureBoxField1092.TabStop = False
        '
        'PictureBoxField1093
        '
        Me.PictureBoxField1093.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1093.Location = New System.Drawing.Point(360, 120)
        Me.PictureBoxField1093.Name = "PictureBoxField1093"
        Me.PictureBoxField1093.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1093.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1093.TabIndex = 2933
        Me.PictureBoxField1093.TabStop = False
        '
        'PictureBoxField1094
        '
        Me.PictureBoxField1094.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1094.Location = New System.Drawing.Point(360, 130)
        Me.PictureBoxField1094.Name = "PictureBoxField1094"
        Me.PictureBoxField1094.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1094.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1094.TabIndex = 2934
        Me.PictureBoxField1094.TabStop = False
        '
        'PictureBoxField1095
        '
        Me.PictureBoxField1095.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1095.Location = New System.Drawing.Point(360, 140)
        Me.PictureBoxField1095.Name = "PictureBoxField1095"
        Me.PictureBoxField1095.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1095.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1095.TabIndex = 2935
        Me.PictureBoxField1095.TabStop = False
        '
        'PictureBoxField1096
        '
        Me.PictureBoxField1096.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1096.Location = New System.Drawing.Point(360, 150)
        Me.PictureBoxField1096.Name = "PictureBoxField1096"
        Me.PictureBoxField1096.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1096.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1096.TabIndex = 2936
        Me.PictureBoxField1096.TabStop = False
        '
        'PictureBoxField1097
        '
        Me.PictureBoxField1097.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1097.Location = New System.Drawing.Point(360, 160)
        Me.PictureBoxField1097.Name = "PictureBoxField1097"
        Me.PictureBoxField1097.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1097.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1097.TabIndex = 2937
        Me.PictureBoxField1097.TabStop = False
        '
        'PictureBoxField1098
        '
        Me.PictureBoxField1098.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1098.Location = New System.Drawing.Point(360, 170)
        Me.PictureBoxField1098.Name = "PictureBoxField1098"
        Me.PictureBoxField1098.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1098.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1098.TabIndex = 2938
        Me.PictureBoxField1098.TabStop = False
        '
        'PictureBoxField1099
        '
        Me.PictureBoxField1099.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1099.Location = New System.Drawing.Point(360, 180)
        Me.PictureBoxField1099.Name = "PictureBoxField1099"
        Me.PictureBoxField1099.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1099.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1099.TabIndex = 2939
        Me.PictureBoxField1099.TabStop = False
        '
        'PictureBoxField1100
        '
        Me.PictureBoxField1100.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1100.Location = New System.Drawing.Point(360, 190)
        Me.PictureBoxField1100.Name = "PictureBoxField1100"
        Me.PictureBoxField1100.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1100.TabIndex = 2940
        Me.PictureBoxField1100.TabStop = False
        '
        'PictureBoxField1101
        '
        Me.PictureBoxField1101.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1101.Location = New System.Drawing.Point(360, 200)
        Me.PictureBoxField1101.Name = "PictureBoxField1101"
        Me.PictureBoxField1101.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1101.TabIndex = 2941
        Me.PictureBoxField1101.TabStop = False
        '
        'PictureBoxField1102
        '
        Me.PictureBoxField1102.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1102.Location = New System.Drawing.Point(360, 210)
        Me.PictureBoxField1102.Name = "PictureBoxField1102"
        Me.PictureBoxField1102.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1102.TabIndex = 2942
        Me.PictureBoxField1102.TabStop = False
        '
        'PictureBoxField1103
        '
        Me.PictureBoxField1103.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1103.Location = New System.Drawing.Point(360, 220)
        Me.PictureBoxField1103.Name = "PictureBoxField1103"
        Me.PictureBoxField1103.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1103.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1103.TabIndex = 2943
        Me.PictureBoxField1103.TabStop = False
        '
        'PictureBoxField1104
        '
        Me.PictureBoxField1104.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1104.Location = New System.Drawing.Point(360, 230)
        Me.PictureBoxField1104.Name = "PictureBoxField1104"
        Me.PictureBoxField1104.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1104.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1104.TabIndex = 2944
        Me.PictureBoxField1104.TabStop = False
        '
        'PictureBoxField1105
        '
        Me.PictureBoxField1105.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1105.Location = New System.Drawing.Point(360, 240)
        Me.PictureBoxField1105.Name = "PictureBoxField1105"
        Me.PictureBoxField1105.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1105.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1105.TabIndex = 2945
        Me.PictureBoxField1105.TabStop = False
        '
        'PictureBoxField1106
        '
        Me.PictureBoxField1106.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1106.Location = New System.Drawing.Point(360, 250)
        Me.PictureBoxField1106.Name = "PictureBoxField1106"
        Me.PictureBoxField1106.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1106.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1106.TabIndex = 2946
        Me.PictureBoxField1106.TabStop = False
        '
        'PictureBoxField1107
        '
        Me.PictureBoxField1107.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1107.Location = New System.Drawing.Point(360, 260)
        Me.PictureBoxField1107.Name = "PictureBoxField1107"
        Me.PictureBoxField1107.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1107.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1107.TabIndex = 2947
        Me.PictureBoxField1107.TabStop = False
        '
        'PictureBoxField1108
        '
        Me.PictureBoxField1108.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1108.Location = New System.Drawing.Point(360, 270)
        Me.PictureBoxField1108.Name = "PictureBoxField1108"
        Me.PictureBoxField1108.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1108.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1108.TabIndex = 2948
        Me.PictureBoxField1108.TabStop = False
        '
        'PictureBoxField1109
        '
        Me.PictureBoxField1109.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1109.Location = New System.Drawing.Point(360, 280)
        Me.PictureBoxField1109.Name = "PictureBoxField1109"
        Me.PictureBoxField1109.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1109.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1109.TabIndex = 2949
        Me.PictureBoxField1109.TabStop = False
        '
        'PictureBoxField1110
        '
        Me.PictureBoxField1110.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1110.Location = New System.Drawing.Point(360, 290)
        Me.PictureBoxField1110.Name = "PictureBoxField1110"
        Me.PictureBoxField1110.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1110.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1110.TabIndex = 2950
        Me.PictureBoxField1110.TabStop = False
        '
        'PictureBoxField1111
        '
        Me.PictureBoxField1111.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1111.Location = New System.Drawing.Point(370, 0)
        Me.PictureBoxField1111.Name = "PictureBoxField1111"
        Me.PictureBoxField1111.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1111.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1111.TabIndex = 2951
        Me.PictureBoxField1111.TabStop = False
        '
        'PictureBoxField1112
        '
        Me.PictureBoxField1112.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1112.Location = New System.Drawing.Point(370, 10)
        Me.PictureBoxField1112.Name = "PictureBoxField1112"
        Me.PictureBoxField1112.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1112.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1112.TabIndex = 2952
        Me.PictureBoxField1112.TabStop = False
        '
        'PictureBoxField1113
        '
        Me.PictureBoxField1113.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1113.Location = New System.Drawing.Point(370, 20)
        Me.PictureBoxField1113.Name = "PictureBoxField1113"
        Me.PictureBoxField1113.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1113.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1113.TabIndex = 2953
        Me.PictureBoxField1113.TabStop = False
        '
        'PictureBoxField1114
        '
        Me.PictureBoxField1114.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1114.Location = New System.Drawing.Point(370, 30)
        Me.PictureBoxField1114.Name = "PictureBoxField1114"
        Me.PictureBoxField1114.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1114.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1114.TabIndex = 2954
        Me.PictureBoxField1114.TabStop = False
        '
        'PictureBoxField1115
        '
        Me.PictureBoxField1115.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1115.Location = New System.Drawing.Point(370, 40)
        Me.PictureBoxField1115.Name = "PictureBoxField1115"
        Me.PictureBoxField1115.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1115.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1115.TabIndex = 2955
        Me.PictureBoxField1115.TabStop = False
        '
        'PictureBoxField1116
        '
        Me.PictureBoxField1116.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1116.Location = New System.Drawing.Point(370, 50)
        Me.PictureBoxField1116.Name = "PictureBoxField1116"
        Me.PictureBoxField1116.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1116.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1116.TabIndex = 2956
        Me.PictureBoxField1116.TabStop = False
        '
        'PictureBoxField1117
        '
        Me.PictureBoxField1117.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1117.Location = New System.Drawing.Point(370, 60)
        Me.PictureBoxField1117.Name = "PictureBoxField1117"
        Me.PictureBoxField1117.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1117.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1117.TabIndex = 2957
        Me.PictureBoxField1117.TabStop = False
        '
        'PictureBoxField1118
        '
        Me.PictureBoxField1118.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1118.Location = New System.Drawing.Point(370, 70)
        Me.PictureBoxField1118.Name = "PictureBoxField1118"
        Me.PictureBoxField1118.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1118.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1118.TabIndex = 2958
        Me.PictureBoxField1118.TabStop = False
        '
        'PictureBoxField1119
        '
        Me.PictureBoxField1119.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1119.Location = New System.Drawing.Point(370, 80)
        Me.PictureBoxField1119.Name = "PictureBoxField1119"
        Me.PictureBoxField1119.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1119.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1119.TabIndex = 2959
        Me.PictureBoxField1119.TabStop = False
        '
        'PictureBoxField1120
        '
        Me.PictureBoxField1120.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1120.Location = New System.Drawing.Point(370, 90)
        Me.PictureBoxField1120.Name = "PictureBoxField1120"
        Me.PictureBoxField1120.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1120.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1120.TabIndex = 2960
        Me.PictureBoxField1120.TabStop = False
        '
        'PictureBoxField1121
        '
        Me.PictureBoxField1121.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1121.Location = New System.Drawing.Point(370, 100)
        Me.PictureBoxField1121.Name = "PictureBoxField1121"
        Me.PictureBoxField1121.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1121.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1121.TabIndex = 2961
        Me.PictureBoxField1121.TabStop = False
        '
        'PictureBoxField1122
        '
        Me.PictureBoxField1122.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1122.Location = New System.Drawing.Point(370, 110)
        Me.PictureBoxField1122.Name = "PictureBoxField1122"
        Me.PictureBoxField1122.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1122.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1122.TabIndex = 2962
        Me.PictureBoxField1122.TabStop = False
        '
        'PictureBoxField1123
        '
        Me.PictureBoxField1123.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1123.Location = New System.Drawing.Point(370, 120)
        Me.PictureBoxField1123.Name = "PictureBoxField1123"
        Me.PictureBoxField1123.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1123.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1123.TabIndex = 2963
        Me.PictureBoxField1123.TabStop = False
        '
        'PictureBoxField1124
        '
        Me.PictureBoxField1124.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1124.Location = New System.Drawing.Point(370, 130)
        Me.PictureBoxField1124.Name = "PictureBoxField1124"
        Me.PictureBoxField1124.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1124.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1124.TabIndex = 2964
        Me.PictureBoxField1124.TabStop = False
        '
        'PictureBoxField1125
        '
        Me.PictureBoxField1125.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1125.Location = New System.Drawing.Point(370, 140)
        Me.PictureBoxField1125.Name = "PictureBoxField1125"
        Me.PictureBoxField1125.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1125.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1125.TabIndex = 2965
        Me.PictureBoxField1125.TabStop = False
        '
        'PictureBoxField1126
        '
        Me.PictureBoxField1126.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1126.Location = New System.Drawing.Point(370, 150)
        Me.PictureBoxField1126.Name = "PictureBoxField1126"
        Me.PictureBoxField1126.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1126.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1126.TabIndex = 2966
        Me.PictureBoxField1126.TabStop = False
        '
        'PictureBoxField1127
        '
        Me.PictureBoxField1127.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1127.Location = New System.Drawing.Point(370, 160)
        Me.PictureBoxField1127.Name = "PictureBoxField1127"
        Me.PictureBoxField1127.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1127.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1127.TabIndex = 2967
        Me.PictureBoxField1127.TabStop = False
        '
        'PictureBoxField1128
        '
        Me.PictureBoxField1128.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1128.Location = New System.Drawing.Point(370, 170)
        Me.PictureBoxField1128.Name = "PictureBoxField1128"
        Me.PictureBoxField1128.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1128.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1128.TabIndex = 2968
        Me.PictureBoxField1128.TabStop = False
        '
        'PictureBoxField1129
        '
        Me.PictureBoxField1129.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1129.Location = New System.Drawing.Point(370, 180)
        Me.PictureBoxField1129.Name = "PictureBoxField1129"
        Me.PictureBoxField1129.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1129.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1129.TabIndex = 2969
        Me.PictureBoxField1129.TabStop = False
        '
        'PictureBoxField1130
        '
        Me.PictureBoxField1130.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1130.Location = New System.Drawing.Point(370, 190)
        Me.PictureBoxField1130.Name = "PictureBoxField1130"
        Me.PictureBoxField1130.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1130.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1130.TabIndex = 2970
        Me.PictureBoxField1130.TabStop = False
        '
        'PictureBoxField1131
        '
        Me.PictureBoxField1131.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1131.Location = New System.Drawing.Point(370, 200)
        Me.PictureBoxField1131.Name = "PictureBoxField1131"
        Me.PictureBoxField1131.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1131.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1131.TabIndex = 2971
        Me.PictureBoxField1131.TabStop = False
        '
        'PictureBoxField1132
        '
        Me.PictureBoxField1132.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1132.Location = New System.Drawing.Point(370, 210)
        Me.PictureBoxField1132.Name = "PictureBoxField1132"
        Me.PictureBoxField1132.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1132.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1132.TabIndex = 2972
        Me.PictureBoxField1132.TabStop = False
        '
        'PictureBoxField1133
        '
        Me.PictureBoxField1133.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1133.Location = New System.Drawing.Point(370, 220)
        Me.PictureBoxField1133.Name = "PictureBoxField1133"
        Me.PictureBoxField1133.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1133.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1133.TabIndex = 2973
        Me.PictureBoxField1133.TabStop = False
        '
        'PictureBoxField1134
        '
        Me.PictureBoxField1134.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1134.Location = New System.Drawing.Point(370, 230)
        Me.PictureBoxField1134.Name = "PictureBoxField1134"
        Me.PictureBoxField1134.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1134.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1134.TabIndex = 2974
        Me.PictureBoxField1134.TabStop = False
        '
        'PictureBoxField1135
        '
        Me.PictureBoxField1135.Cursor = System.Windows.Forms.Cursors.Cross
    End Sub
End Class
