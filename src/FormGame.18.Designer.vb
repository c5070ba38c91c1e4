Partial Class FormGame
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        '
        'PictureBoxField1239
        '
        Me.PictureBoxField1239.TabIndex = 3079
        Me.PictureBoxField1239.TabStop = False
        '
        'PictureBoxField1240
        '
        Me.PictureBoxField1240.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1240.Location = New System.Drawing.Point(410, 90)
        Me.PictureBoxField1240.Name = "PictureBoxField1240"
        Me.PictureBoxField1240.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1240.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1240.TabIndex = 3080
        Me.PictureBoxField1240.TabStop = False
        '
        'PictureBoxField1241
        '
        Me.PictureBoxField1241.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1241.Location = New System.Drawing.Point(410, 100)
        Me.PictureBoxField1241.Name = "PictureBoxField1241"
        Me.PictureBoxField1241.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1241.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1241.TabIndex = 3081
        Me.PictureBoxField1241.TabStop = False
        '
        'PictureBoxField1242
        '
        Me.PictureBoxField1242.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1242.Location = New System.Drawing.Point(410, 110)
        Me.PictureBoxField1242.Name = "PictureBoxField1242"
        Me.PictureBoxField1242.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1242.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1242.TabIndex = 3082
        Me.PictureBoxField1242.TabStop = False
        '
        'PictureBoxField1243
        '
        Me.PictureBoxField1243.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1243.Location = New System.Drawing.Point(410, 120)
        Me.PictureBoxField1243.Name = "PictureBoxField1243"
        Me.PictureBoxField1243.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1243.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1243.TabIndex = 3083
        Me.PictureBoxField1243.TabStop = False
        '
        'PictureBoxField1244
        '
        Me.PictureBoxField1244.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1244.Location = New System.Drawing.Point(410, 130)
        Me.PictureBoxField1244.Name = "PictureBoxField1244"
        Me.PictureBoxField1244.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1244.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1244.TabIndex = 3084
        Me.PictureBoxField1244.TabStop = False
        '
        'PictureBoxField1245
        '
        Me.PictureBoxField1245.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1245.Location = New System.Drawing.Point(410, 140)
        Me.PictureBoxField1245.Name = "PictureBoxField1245"
        Me.PictureBoxField1245.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1245.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1245.TabIndex = 3085
        Me.PictureBoxField1245.TabStop = False
        '
        'PictureBoxField1246
        '
        Me.PictureBoxField1246.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1246.Location = New System.Drawing.Point(410, 150)
        Me.PictureBoxField1246.Name = "PictureBoxField1246"
        Me.PictureBoxField1246.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1246.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1246.TabIndex = 3086
        Me.PictureBoxField1246.TabStop = False
        '
        'PictureBoxField1247
        '
        Me.PictureBoxField1247.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1247.Location = New System.Drawing.Point(410, 160)
        Me.PictureBoxField1247.Name = "PictureBoxField1247"
        Me.PictureBoxField1247.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1247.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1247.TabIndex = 3087
        Me.PictureBoxField1247.TabStop = False
        '
        'PictureBoxField1248
        '
        Me.PictureBoxField1248.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1248.Location = New System.Drawing.Point(410, 170)
        Me.PictureBoxField1248.Name = "PictureBoxField1248"
        Me.PictureBoxField1248.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1248.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1248.TabIndex = 3088
        Me.PictureBoxField1248.TabStop = False
        '
        'PictureBoxField1249
        '
        Me.PictureBoxField1249.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1249.Location = New System.Drawing.Point(410, 180)
        Me.PictureBoxField1249.Name = "PictureBoxField1249"
        Me.PictureBoxField1249.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1249.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1249.TabIndex = 3089
        Me.PictureBoxField1249.TabStop = False
        '
        'PictureBoxField1250
        '
        Me.PictureBoxField1250.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1250.Location = New System.Drawing.Point(410, 190)
        Me.PictureBoxField1250.Name = "PictureBoxField1250"
        Me.PictureBoxField1250.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1250.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1250.TabIndex = 3090
        Me.PictureBoxField1250.TabStop = False
        '
        'PictureBoxField1251
        '
        Me.PictureBoxField1251.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1251.Location = New System.Drawing.Point(410, 200)
        Me.PictureBoxField1251.Name = "PictureBoxField1251"
        Me.PictureBoxField1251.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1251.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1251.TabIndex = 3091
        Me.PictureBoxField1251.TabStop = False
        '
        'PictureBoxField1252
        '
        Me.PictureBoxField1252.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1252.Location = New System.Drawing.Point(410, 210)
        Me.PictureBoxField1252.Name = "PictureBoxField1252"
        Me.PictureBoxField1252.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1252.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1252.TabIndex = 3092
        Me.PictureBoxField1252.TabStop = False
        '
        'PictureBoxField1253
        '
        Me.PictureBoxField1253.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1253.Location = New System.Drawing.Point(410, 220)
        Me.PictureBoxField1253.Name = "PictureBoxField1253"
        Me.PictureBoxField1253.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1253.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1253.TabIndex = 3093
        Me.PictureBoxField1253.TabStop = False
        '
        'PictureBoxField1254
        '
        Me.PictureBoxField1254.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1254.Location = New System.Drawing.Point(410, 230)
        Me.PictureBoxField1254.Name = "PictureBoxField1254"
        Me.PictureBoxField1254.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1254.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1254.TabIndex = 3094
        Me.PictureBoxField1254.TabStop = False
        '
        'PictureBoxField1255
        '
        Me.PictureBoxField1255.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1255.Location = New System.Drawing.Point(410, 240)
        Me.PictureBoxField1255.Name = "PictureBoxField1255"
        Me.PictureBoxField1255.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1255.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1255.TabIndex = 3095
        Me.PictureBoxField1255.TabStop = False
        '
        'PictureBoxField1256
        '
        Me.PictureBoxField1256.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1256.Location = New System.Drawing.Point(410, 250)
        Me.PictureBoxField1256.Name = "PictureBoxField1256"
        Me.PictureBoxField1256.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1256.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1256.TabIndex = 3096
        Me.PictureBoxField1256.TabStop = False
        '
        'PictureBoxField1257
        '
        Me.PictureBoxField1257.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1257.Location = New System.Drawing.Point(410, 260)
        Me.PictureBoxField1257.Name = "PictureBoxField1257"
        Me.PictureBoxField1257.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1257.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1257.TabIndex = 3097
        Me.PictureBoxField1257.TabStop = False
        '
        'PictureBoxField1258
        '
        Me.PictureBoxField1258.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1258.Location = New System.Drawing.Point(410, 270)
        Me.PictureBoxField1258.Name = "PictureBoxField1258"
        Me.PictureBoxField1258.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1258.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1258.TabIndex = 3098
        Me.PictureBoxField1258.TabStop = False
        '
        'PictureBoxField1259
        '
        Me.PictureBoxField1259.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1259.Location = New System.Drawing.Point(410, 280)
        Me.PictureBoxField1259.Name = "PictureBoxField1259"
        Me.PictureBoxField1259.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1259.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1259.TabIndex = 3099
        Me.PictureBoxField1259.TabStop = False
        '
        'PictureBoxField1260
        '
        Me.PictureBoxField1260.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1260.Location = New System.Drawing.Point(410, 290)
        Me.PictureBoxField1260.Name = "PictureBoxField1260"
        Me.PictureBoxField1260.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1260.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1260.TabIndex = 3100
        Me.PictureBoxField1260.TabStop = False
        '
        'PictureBoxField1261
        '
        Me.PictureBoxField1261.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1261.Location = New System.Drawing.Point(420, 0)
        Me.PictureBoxField1261.Name = "PictureBoxField1261"
        Me.PictureBoxField1261.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1261.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1261.TabIndex = 3101
        Me.PictureBoxField1261.TabStop = False
        '
        'PictureBoxField1262
        '
        Me.PictureBoxField1262.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1262.Location = New System.Drawing.Point(420, 10)
        Me.PictureBoxField1262.Name = "PictureBoxField1262"
        Me.PictureBoxField1262.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1262.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1262.TabIndex = 3102
        Me.PictureBoxField1262.TabStop = False
        '
        'PictureBoxField1263
        '
        Me.PictureBoxField1263.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1263.Location = New System.Drawing.Point(420, 20)
        Me.PictureBoxField1263.Name = "PictureBoxField1263"
        Me.PictureBoxField1263.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1263.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1263.TabIndex = 3103
        Me.PictureBoxField1263.TabStop = False
        '
        'PictureBoxField1264
        '
        Me.PictureBoxField1264.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1264.Location = New System.Drawing.Point(420, 30)
        Me.PictureBoxField1264.Name = "PictureBoxField1264"
        Me.PictureBoxField1264.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1264.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1264.TabIndex = 3104
        Me.PictureBoxField1264.TabStop = False
        '
        'PictureBoxField1265
        '
        Me.PictureBoxField1265.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1265.Location = New System.Drawing.Point(420, 40)
        Me.PictureBoxField1265.Name = "PictureBoxField1265"
        Me.PictureBoxField1265.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1265.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1265.TabIndex = 3105
        Me.PictureBoxField1265.TabStop = False
        '
        'PictureBoxField1266
        '
        Me.PictureBoxField1266.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1266.Location = New System.Drawing.Point(420, 50)
        Me.PictureBoxField1266.Name = "PictureBoxField1266"
        Me.PictureBoxField1266.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1266.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1266.TabIndex = 3106
        Me.PictureBoxField1266.TabStop = False
        '
        'PictureBoxField1267
        '
        Me.PictureBoxField1267.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1267.Location = New System.Drawing.Point(420, 60)
        Me.PictureBoxField1267.Name = "PictureBoxField1267"
        Me.PictureBoxField1267.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1267.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1267.TabIndex = 3107
        Me.PictureBoxField1267.TabStop = False
        '
        'PictureBoxField1268
        '
        Me.PictureBoxField1268.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1268.Location = New System.Drawing.Point(420, 70)
        Me.PictureBoxField1268.Name = "PictureBoxField1268"
        Me.PictureBoxField1268.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1268.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1268.TabIndex = 3108
        Me.PictureBoxField1268.TabStop = False
        '
        'PictureBoxField1269
        '
        Me.PictureBoxField1269.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1269.Location = New System.Drawing.Point(420, 80)
        Me.PictureBoxField1269.Name = "PictureBoxField1269"
        Me.PictureBoxField1269.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1269.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1269.TabIndex = 3109
        Me.PictureBoxField1269.TabStop = False
        '
        'PictureBoxField1270
        '
        Me.PictureBoxField1270.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1270.Location = New System.Drawing.Point(420, 90)
        Me.PictureBoxField1270.Name = "PictureBoxField1270"
        Me.PictureBoxField1270.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1270.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1270.TabIndex = 3110
        Me.PictureBoxField1270.TabStop = False
        '
        'PictureBoxField1271
        '
        Me.PictureBoxField1271.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1271.Location = New System.Drawing.Point(420, 100)
        Me.PictureBoxField1271.Name = "PictureBoxField1271"
        Me.PictureBoxField1271.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1271.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1271.TabIndex = 3111
        Me.PictureBoxField1271.TabStop = False
        '
        'PictureBoxField1272
        '
        Me.PictureBoxField1272.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1272.Location = New System.Drawing.Point(420, 110)
        Me.PictureBoxField1272.Name = "PictureBoxField1272"
        Me.PictureBoxField1272.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1272.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1272.TabIndex = 3112
        Me.PictureBoxField1272.TabStop = False
        '
        'PictureBoxField1273
        '
        Me.PictureBoxField1273.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1273.Location = New System.Drawing.Point(420, 120)
        Me.PictureBoxField1273.Name = "PictureBoxField1273"
        Me.PictureBoxField1273.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1273.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1273.TabIndex = 3113
        Me.PictureBoxField1273.TabStop = False
        '
        'PictureBoxField1274
        '
        Me.PictureBoxField1274.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1274.Location = New System.Drawing.Point(420, 130)
        Me.PictureBoxField1274.Name = "PictureBoxField1274"
        Me.PictureBoxField1274.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1274.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1274.TabIndex = 3114
        Me.PictureBoxField1274.TabStop = False
        '
        'PictureBoxField1275
        '
        Me.PictureBoxField1275.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1275.Location = New System.Drawing.Point(420, 140)
        Me.PictureBoxField1275.Name = "PictureBoxField1275"
        Me.PictureBoxField1275.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1275.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1275.TabIndex = 3115
        Me.PictureBoxField1275.TabStop = False
        '
        'PictureBoxField1276
        '
        Me.PictureBoxField1276.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1276.Location = New System.Drawing.Point(420, 150)
        Me.PictureBoxField1276.Name = "PictureBoxField1276"
        Me.PictureBoxField1276.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1276.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1276.TabIndex = 3116
        Me.PictureBoxField1276.TabStop = False
        '
        'PictureBoxField1277
        '
        Me.PictureBoxField1277.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1277.Location = New System.Drawing.Point(420, 160)
        Me.PictureBoxField1277.Name = "PictureBoxField1277"
        Me.PictureBoxField1277.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1277.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1277.TabIndex = 3117
        Me.PictureBoxField1277.TabStop = False
        '
        'PictureBoxField1278
        '
        Me.PictureBoxField1278.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1278.Location = New System.Drawing.Point(420, 170)
        Me.PictureBoxField1278.Name = "PictureBoxField1278"
        Me.PictureBoxField1278.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1278.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1278.TabIndex = 3118
        Me.PictureBoxField1278.TabStop = False
        '
        'PictureBoxField1279
        '
        Me.PictureBoxField1279.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1279.Location = New System.Drawing.Point(420, 180)
        Me.PictureBoxField1279.Name = "PictureBoxField1279"
        Me.PictureBoxField1279.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1279.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1279.TabIndex = 3119
        Me.PictureBoxField1279.TabStop = False
        '
        'PictureBoxField1280
        '
        Me.PictureBoxField1280.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1280.Location = New System.Drawing.Point(420, 190)
        Me.PictureBoxField1280.Name = "PictureBoxField1280"
        Me.PictureBoxField1280.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1280.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1280.TabIndex = 3120
        Me.PictureBoxField1280.TabStop = False
        '
        'PictureBoxField1281
        '
        Me.PictureBoxField1281.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1281.Location = New System.Drawing.Point(420, 200)
        Me.PictureBoxField1281.Name = "PictureBoxField1281"
        Me.PictureBoxField1281.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1281.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1281.TabIndex = 3121
        Me.PictureBoxField1281.TabStop = False
        '
        'PictureBoxField1282
        '
        Me.PictureBoxField1282.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1282.Location = New System.Drawing.Point(420, 210)
        Me.PictureBoxField1282.Name = "PictureBoxField1282"
        Me.PictureBoxField1282.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1282.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1282.TabIndex = 3122
        Me.PictureBoxField1282.TabStop = False
        '
        'PictureBoxField1283
        '
        Me.PictureBoxField1283.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1283.Location = New System.Drawing.Point(420, 220)
        Me.PictureBoxField1283.Name = "PictureBoxField1283"
        Me.PictureBoxField1283.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1283.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1283.TabIndex = 3123
        Me.PictureBoxField1283.TabStop = False
        '
        'PictureBoxField1284
        '
        Me.PictureBoxField1284.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1284.Location = New System.Drawing.Point(420, 230)
        Me.PictureBoxField1284.Name = "PictureBoxField1284"
        Me.PictureBoxField1284.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1284.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1284.TabIndex = 3124
        Me.PictureBoxField1284.TabStop = False
        '
        'PictureBoxField1285
        '
        Me.PictureBoxField1285.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1285.Location = New System.Drawing.Point(420, 240)
        Me.PictureBoxField1285.Name = "PictureBoxField1285"
        Me.PictureBoxField1285.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1285.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1285.TabIndex = 3125
        Me.PictureBoxField1285.TabStop = False
        '
        'PictureBoxField1286
        '
        Me.PictureBoxField1286.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1286.Location = New System.Drawing.Point(420, 250)
        Me.PictureBoxField1286.Name = "PictureBoxField1286"
        Me.PictureBoxField1286.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1286.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1286.TabIndex = 3126
        Me.PictureBoxField1286.TabStop = False
        '
        'PictureBoxField1287
        '
        Me.PictureBoxField1287.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1287.Location = New System.Drawing.Point(420, 260)
        Me.PictureBoxField1287.Name = "PictureBoxField1287"
        Me.PictureBoxField1287.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1287.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1287.TabIndex = 3127
        Me.PictureBoxField1287.TabStop = False
        '
        'PictureBoxField1288
        '
        Me.PictureBoxField1288.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1288.Location = New System.Drawing.Point(420, 270)
        Me.PictureBoxField1288.Name = "PictureBoxField1288"
        Me.PictureBoxField1288.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1288.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1288.TabIndex = 3128
        Me.PictureBoxField1288.TabStop = False
        '
        'PictureBoxField1289
        '
        Me.PictureBoxField1289.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1289.Location = New System.Drawing.Point(420, 280)
        Me.PictureBoxField1289.Name = "PictureBoxField1289"
        Me.PictureBoxField1289.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1289.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1289.TabIndex = 3129
        Me.PictureBoxField1289.TabStop = False
        '
        'PictureBoxField1290
        '
        Me.PictureBoxField1290.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1290.Location = New System.Drawing.Point(420, 290)
        Me.PictureBoxField1290.Name = "PictureBoxField1290"
        Me.PictureBoxField1290.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1290.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1290.TabIndex = 3130
        Me.PictureBoxField1290.TabStop = False
        '
        'PictureBoxField1291
        '
        Me.PictureBoxField1291.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1291.Location = New System.Drawing.Point(430, 0)
        Me.PictureBoxField1291.Name = "PictureBoxField1291"
        Me.PictureBoxField1291.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1291.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1291.TabIndex = 3131
        Me.PictureBoxField1291.TabStop = False
        '
        'PictureBoxField1292
        '
        Me.PictureBoxField1292.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1292.Location = New System.Drawing.Point(430, 10)
        Me.PictureBoxField1292.Name = "PictureBoxField1292"
        Me.PictureBoxField1292.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1292.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1292.TabIndex = 3132
        Me.PictureBoxField1292.TabStop = False
        '
        'PictureBoxField1293
        '
        Me.PictureBoxField1293.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1293.Location = New System.Drawing.Point(430, 20)
        Me.PictureBoxField1293.Name = "PictureBoxField1293"
        Me.PictureBoxField1293.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1293.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1293.TabIndex = 3133
        Me.PictureBoxField1293.TabStop = False
        '
        'PictureBoxField1294
        '
        Me.PictureBoxField1294.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1294.Location = New System.Drawing.Point(430, 30)
        Me.PictureBoxField1294.Name = "PictureBoxField1294"
        Me.PictureBoxField1294.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1294.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1294.TabIndex = 3134
        Me.PictureBoxField1294.TabStop = False
        '
        'PictureBoxField1295
        '
        Me.PictureBoxField1295.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1295.Location = New System.Drawing.Point(430, 40)
        Me.PictureBoxField1295.Name = "PictureBoxField1295"
        Me.PictureBoxField1295.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1295.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1295.TabIndex = 3135
        Me.PictureBoxField1295.TabStop = False
        '
        'PictureBoxField1296
        '
        Me.PictureBoxField1296.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1296.Location = New System.Drawing.Point(430, 50)
        Me.PictureBoxField1296.Name = "PictureBoxField1296"
        Me.PictureBoxField1296.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1296.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1296.TabIndex = 3136
        Me.PictureBoxField1296.TabStop = False
        '
        'PictureBoxField1297
        '
        Me.PictureBoxField1297.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1297.Location = New System.Drawing.Point(430, 60)
        Me.PictureBoxField1297.Name = "PictureBoxField1297"
        Me.PictureBoxField1297.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1297.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1297.TabIndex = 3137
        Me.PictureBoxField1297.TabStop = False
        '
        'PictureBoxField1298
        '
        Me.PictureBoxField1298.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1298.Location = New System.Drawing.Point(430, 70)
        Me.PictureBoxField1298.Name = "PictureBoxField1298"
        Me.PictureBoxField1298.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1298.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1298.TabIndex = 3138
        Me.PictureBoxField1298.TabStop = False
        '
        'PictureBoxField1299
        '
        Me.PictureBoxField1299.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1299.Location = New System.Drawing.Point(430, 80)
        Me.PictureBoxField1299.Name = "PictureBoxField1299"
        Me.PictureBoxField1299.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1299.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1299.TabIndex = 3139
        Me.PictureBoxField1299.TabStop = False
        '
        'PictureBoxField1300
        '
        Me.PictureBoxField1300.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1300.Location = New System.Drawing.Point(430, 90)
        Me.PictureBoxField1300.Name = "PictureBoxField1300"
        Me.PictureBoxField1300.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1300.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1300.TabIndex = 3140
        Me.PictureBoxField1300.TabStop = False
        '
        'PictureBoxField1301
        '
        Me.PictureBoxField1301.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1301.Location = New System.Drawing.Point(430, 100)
        Me.PictureBoxField1301.Name = "PictureBoxField1301"
        Me.PictureBoxField1301.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1301.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1301.TabIndex = 3141
        Me.PictureBoxField1301.TabStop = False
        '
        'PictureBoxField1302
        '
        Me.PictureBoxField1302.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1302.Location = New System.Drawing.Point(430, 110)
        Me.PictureBoxField1302.Name = "PictureBoxField1302"
        Me.PictureBoxField1302.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1302.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1302.TabIndex = 3142
        Me.PictureBoxField1302.TabStop = False
        '
        'PictureBoxField1303
        '
        Me.PictureBoxField1303.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1303.Location = New System.Drawing.Point(430, 120)
        Me.PictureBoxField1303.Name = "PictureBoxField1303"
        Me.PictureBoxField1303.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1303.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1303.TabIndex = 3143
        Me.PictureBoxField1303.TabStop = False
        '
        'PictureBoxField1304
        '
        Me.PictureBoxField1304.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1304.Location = New System.Drawing.Point(430, 130)
        Me.PictureBoxField1304.Name = "PictureBoxField1304"
        Me.PictureBoxField1304.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1304.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1304.TabIndex = 3144
        Me.PictureBoxField1304.TabStop = False
        '
        'PictureBoxField1305
        '
        Me.PictureBoxField1305.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1305.Location = New System.Drawing.Point(430, 140)
        Me.PictureBoxField1305.Name = "PictureBoxField1305"
        Me.PictureBoxField1305.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1305.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1305.TabIndex = 3145
        Me.PictureBoxField1305.TabStop = False
        '
        'PictureBoxField1306
        '
        Me.PictureBoxField1306.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1306.Location = New System.Drawing.Point(430, 150)
        Me.PictureBoxField1306.Name = "PictureBoxField1306"
        Me.PictureBoxField1306.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1306.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1306.TabIndex = 3146
        Me.PictureBoxField1306.TabStop = False
        '
        'PictureBoxField1307
        '
        Me.PictureBoxField1307.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1307.Location = New System.Drawing.Point(430, 160)
        Me.PictureBoxField1307.Name = "PictureBoxField1307"
        Me.PictureBoxField1307.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1307.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1307.TabIndex = 3147
        Me.PictureBoxField1307.TabStop = False
        '
        'PictureBoxField1308
        '
        Me.PictureBoxField1308.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1308.Location = New System.Drawing.Point(430, 170)
        Me.PictureBoxField1308.Name = "PictureBoxField1308"
        Me.PictureBoxField1308.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1308.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1308.TabIndex = 3148
        Me.PictureBoxField1308.TabStop = False
        '
        'PictureBoxField1309
        '
        Me.PictureBoxField1309.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1309.Location = New System.Drawing.Point(430, 180)
        Me.PictureBoxField1309.Name = "PictureBoxField1309"
        Me.PictureBoxField1309.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1309.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1309.TabIndex = 3149
        Me.PictureBoxField1309.TabStop = False
        '
        'PictureBoxField1310
        '
        Me.PictureBoxField1310.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1310.Location = New System.Drawing.Point(430, 190)
        Me.PictureBoxField1310.Name = "PictureBoxField1310"
        Me.PictureBoxField1310.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1310.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1310.TabIndex = 3150
        Me.PictureBoxField1310.TabStop = False
        '
        'PictureBoxField1311
        '
        Me.PictureBoxField1311.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1311.Location = New System.Drawing.Point(430, 200)
        Me.PictureBoxField1311.Name = "PictureBoxField1311"
        Me.PictureBoxField1311.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1311.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1311.TabIndex = 3151
        Me.PictureBoxField1311.TabStop = False
        '
        'PictureBoxField1312
        '
        Me.PictureBoxField1312.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1312.Location = New System.Drawing.Point(430, 210)
        Me.PictureBoxField1312.Name = "PictureBoxField1312"
        Me.PictureBoxField1312.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1312.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1312.TabIndex = 3152
        Me.PictureBoxField1312.TabStop = False
        '
        'PictureBoxField1313
        '
        Me.PictureBoxField1313.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1313.Location = New System.Drawing.Point(430, 220)
        Me.PictureBoxField1313.Name = "PictureBoxField1313"
        Me.PictureBoxField1313.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1313.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1313.TabIndex = 3153
        Me.PictureBoxField1313.TabStop = False
        '
        'PictureBoxField1314
        '
        Me.PictureBoxField1314.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1314.Location = New System.Drawing.Point(430, 230)
        Me.PictureBoxField1314.Name = "PictureBoxField1314"
        Me.PictureBoxField1314.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1314.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1314.TabIndex = 3154
        Me.PictureBoxField1314.TabStop = False
        '
        'PictureBoxField1315
        '
        Me.PictureBoxField1315.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1315.Location = New System.Drawing.Point(430, 240)
        Me.PictureBoxField1315.Name = "PictureBoxField1315"
        Me.PictureBoxField1315.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1315.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1315.TabIndex = 3155
        Me.PictureBoxField1315.TabStop = False
        '
        'PictureBoxField1316
        '
        Me.PictureBoxField1316.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1316.Location = New System.Drawing.Point(430, 250)
        Me.PictureBoxField1316.Name = "PictureBoxField1316"
        Me.PictureBoxField1316.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1316.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1316.TabIndex = 3156
        Me.PictureBoxField1316.TabStop = False
        '
        'PictureBoxField1317
        '
        Me.PictureBoxField1317.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1317.Location = New System.Drawing.Point(430, 260)
        Me.PictureBoxField1317.Name = "PictureBoxField1317"
        Me.PictureBoxField1317.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1317.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1317.TabIndex = 3157
        Me.PictureBoxField1317.TabStop = False
        '
        'PictureBoxField1318
        '
        Me.PictureBoxField1318.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1318.Location = New System.Drawing.Point(430, 270)
        Me.PictureBoxField1318.Name = "PictureBoxField1318"
        Me.PictureBoxField1318.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1318.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1318.TabIndex = 3158
        Me.PictureBoxField1318.TabStop = False
        '
        'PictureBoxField1319
        '
        Me.PictureBoxField1319.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1319.Location = New System.Drawing.Point(430, 280)
        Me.PictureBoxField1319.Name = "PictureBoxField1319"
        Me.PictureBoxField1319.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1319.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1319.TabIndex = 3159
        Me.PictureBoxField1319.TabStop = False
        '
        'PictureBoxField1320
        '
        Me.PictureBoxField1320.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1320.Location = New System.Drawing.Point(430, 290)
        Me.PictureBoxField1320.Name = "PictureBoxField1320"
        Me.PictureBoxField1320.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1320.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1320.TabIndex = 3160
        Me.PictureBoxField1320.TabStop = False
        '
        'PictureBoxField1321
        '
        Me.PictureBoxField1321.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1321.Location = New System.Drawing.Point(440, 0)
        Me.PictureBoxField1321.Name = "PictureBoxField1321"
        Me.PictureBoxField1321.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1321.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1321.TabIndex = 3161
        Me.PictureBoxField1321.TabStop = False
        '
        'PictureBoxField1322
        '
        Me.PictureBoxField1322.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1322.Location = New System.Drawing.Point(440, 10)
        Me.PictureBoxField1322.Name = "PictureBoxField1322"
        Me.PictureBoxField1322.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1322.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1322.TabIndex = 3162
        Me.PictureBoxField1322.TabStop = False
        '
        'PictureBoxField1323
        '
        Me.PictureBoxField1323.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1323.Location = New System.Drawing.Point(440, 20)
        Me.PictureBoxField1323.Name = "PictureBoxField1323"
        Me.PictureBoxField1323.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1323.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1323.TabIndex = 3163
        Me.PictureBoxField1323.TabStop = False
        '
        'PictureBoxField1324
        '
        Me.PictureBoxField1324.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1324.Location = New System.Drawing.Point(440, 30)
        Me.PictureBoxField1324.Name = "PictureBoxField1324"
        Me.PictureBoxField1324.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1324.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1324.TabIndex = 3164
        Me.PictureBoxField1324.TabStop = False
        '
        'PictureBoxField1325
        '
        Me.PictureBoxField1325.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1325.Location = New System.Drawing.Point(440, 40)
        Me.PictureBoxField1325.Name = "PictureBoxField1325"
        Me.PictureBoxField1325.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1325.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1325.TabIndex = 3165
        Me.PictureBoxField1325.TabStop = False
        '
        'PictureBoxField1326
        '
        Me.PictureBoxField1326.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1326.Location = New System.Drawing.Point(440, 50)
        Me.PictureBoxField1326.Name = "PictureBoxField1326"
        Me.PictureBoxField1326.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1326.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1326.TabIndex = 3166
        Me.PictureBoxField1326.TabStop = False
        '
        'PictureBoxField1327
        '
        Me.PictureBoxField1327.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1327.Location = New System.Drawing.Point(440, 60)
        Me.PictureBoxField1327.Name = "PictureBoxField1327"
        Me.PictureBoxField1327.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1327.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1327.TabIndex = 3167
        Me.PictureBoxField1327.TabStop = False
        '
        'PictureBoxField1328
        '
        Me.PictureBoxField1328.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1328.Location = New System.Drawing.Point(440, 70)
        Me.PictureBoxField1328.Name = "PictureBoxField1328"
        Me.PictureBoxField1328.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1328.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1328.TabIndex = 3168
        Me.PictureBoxField1328.TabStop = False
        '
        'PictureBoxField1329
        '
        Me.PictureBoxField1329.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1329.Location = New System.Drawing.Point(440, 80)
        Me.PictureBoxField1329.Name = "PictureBoxField1329"
        Me.PictureBoxField1329.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1329.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1329.TabIndex = 3169
        Me.PictureBoxField1329.TabStop = False
        '
        'PictureBoxField1330
        '
        Me.PictureBoxField1330.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1330.Location = New System.Drawing.Point(440, 90)
        Me.PictureBoxField1330.Name = "PictureBoxField1330"
        Me.PictureBoxField1330.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1330.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1330.TabIndex = 3170
        Me.PictureBoxField1330.TabStop = False
        '
        'PictureBoxField1331
        '
        Me.PictureBoxField1331.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1331.Location = New System.Drawing.Point(440, 100)
        Me.PictureBoxField1331.Name = "PictureBoxField1331"
        Me.PictureBoxField1331.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1331.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1331.TabIndex = 3171
        Me.PictureBoxField1331.TabStop = False
        '
        'PictureBoxField1332
        '
        Me.PictureBoxField1332.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1332.Location = New System.Drawing.Point(440, 110)
        Me.PictureBoxField1332.Name = "PictureBoxField1332"
        Me.PictureBoxField1332.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1332.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1332.TabIndex = 3172
        Me.PictureBoxField1332.TabStop = False
        '
        'PictureBoxField1333
        '
        Me.PictureBoxField1333.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1333.Location = New System.Drawing.Point(440, 120)
        Me.PictureBoxField1333.Name = "PictureBoxField1333"
        Me.PictureBoxField1333.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1333.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1333.TabIndex = 3173
        Me.PictureBoxField1333.TabStop = False
        '
        'PictureBoxField1334
        '
        Me.PictureBoxField1334.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1334.Location = New System.Drawing.Point(440, 130)
        Me.PictureBoxField1334.Name = "PictureBoxField1334"
        Me.PictureBoxField1334.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1334.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1334.TabIndex = 3174
        Me.PictureBoxField1334.TabStop = False
        '
        'PictureBoxField1335
        '
        Me.PictureBoxField1335.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1335.Location = New System.Drawing.Point(440, 140)
        Me.PictureBoxField1335.Name = "PictureBoxField1335"
        Me.PictureBoxField1335.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1335.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1335.TabIndex = 3175
        Me.PictureBoxField1335.TabStop = False
        '
        'PictureBoxField1336
        '
        Me.PictureBoxField1336.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1336.Location = New System.Drawing.Point(440, 150)
        Me.PictureBoxField1336.Name = "PictureBoxField1336"
        Me.PictureBoxField1336.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1336.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1336.TabIndex = 3176
        Me.PictureBoxField1336.TabStop = False
        '
        'PictureBoxField1337
        '
        Me.PictureBoxField1337.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1337.Location = New System.Drawing.Point(440, 160)
        Me.PictureBoxField1337.Name = "PictureBoxField1337"
        Me.PictureBoxField1337.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1337.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1337.TabIndex = 3177
        Me.PictureBoxField1337.TabStop = False
        '
        'PictureBoxField1338
        '
        Me.PictureBoxField1338.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1338.Location = New System.Drawing.Point(440, 170)
        Me.PictureBoxField1338.Name = "PictureBoxField1338"
        Me.PictureBoxField1338.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1338.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1338.TabIndex = 3178
        Me.PictureBoxField1338.TabStop = False
        '
        'PictureBoxField1339
        '
        Me.PictureBoxField1339.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1339.Location = New System.Drawing.Point(440, 180)
        Me.PictureBoxField1339.Name = "PictureBoxField1339"
        Me.PictureBoxField1339.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1339.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1339.TabIndex = 3179
        Me.PictureBoxField1339.TabStop = False
        '
        'PictureBoxField1340
        '
        Me.PictureBoxField1340.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1340.Location = New System.Drawing.Point(440, 190)
        Me.PictureBoxField1340.Name = "PictureBoxField1340"
        Me.PictureBoxField1340.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1340.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1340.TabIndex = 3180
        Me.PictureBoxField1340.TabStop = False
        '
        'PictureBoxField1341
        '
        Me.PictureBoxField1341.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1341.Location = New System.Drawing.Point(440, 200)
        Me.PictureBoxField1341.Name = "PictureBoxField1341"
        Me.PictureBoxField1341.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1341.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1341.TabIndex = 3181
        Me.PictureBoxField1341.TabStop = False
        '
        'PictureBoxField1342
        '
        Me.PictureBoxField1342.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1342.Location = New System.Drawing.Point(440, 210)
        Me.PictureBoxField1342.Name = "PictureBoxField1342"
        Me.PictureBoxField1342.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1342.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1342.TabIndex = 3182
        Me.PictureBoxField1342.TabStop = False
        '
        'PictureBoxField1343
        '
        Me.PictureBoxField1343.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1343.Location = New System.Drawing.Point(440, 220)
        Me.PictureBoxField1343.Name = "PictureBoxField1343"
        Me.PictureBoxField1343.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1343.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1343.TabIndex = 3183
        Me.PictureBoxField1343.TabStop = False
        '
        'PictureBoxField1344
        '
        Me.PictureBoxField1344.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1344.Location = New System.Drawing.Point(440, 230)
        Me.PictureBoxField1344.Name = "PictureBoxField1344"
    End Sub

End Class
