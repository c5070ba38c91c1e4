Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'PictureBoxField394
        '
        Me.PictureBoxField394.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField394.TabIndex = 2234
        Me.PictureBoxField394.TabStop = False
        '
        'PictureBoxField395
        '
        Me.PictureBoxField395.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField395.Location = New System.Drawing.Point(130, 40)
        Me.PictureBoxField395.Name = "PictureBoxField395"
        Me.PictureBoxField395.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField395.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField395.TabIndex = 2235
        Me.PictureBoxField395.TabStop = False
        '
        'PictureBoxField396
        '
        Me.PictureBoxField396.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField396.Location = New System.Drawing.Point(130, 50)
        Me.PictureBoxField396.Name = "PictureBoxField396"
        Me.PictureBoxField396.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField396.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField396.TabIndex = 2236
        Me.PictureBoxField396.TabStop = False
        '
        'PictureBoxField397
        '
        Me.PictureBoxField397.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField397.Location = New System.Drawing.Point(130, 60)
        Me.PictureBoxField397.Name = "PictureBoxField397"
        Me.PictureBoxField397.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField397.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField397.TabIndex = 2237
        Me.PictureBoxField397.TabStop = False
        '
        'PictureBoxField398
        '
        Me.PictureBoxField398.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField398.Location = New System.Drawing.Point(130, 70)
        Me.PictureBoxField398.Name = "PictureBoxField398"
        Me.PictureBoxField398.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField398.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField398.TabIndex = 2238
        Me.PictureBoxField398.TabStop = False
        '
        'PictureBoxField399
        '
        Me.PictureBoxField399.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField399.Location = New System.Drawing.Point(130, 80)
        Me.PictureBoxField399.Name = "PictureBoxField399"
        Me.PictureBoxField399.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField399.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField399.TabIndex = 2239
        Me.PictureBoxField399.TabStop = False
        '
        'PictureBoxField400
        '
        Me.PictureBoxField400.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField400.Location = New System.Drawing.Point(130, 90)
        Me.PictureBoxField400.Name = "PictureBoxField400"
        Me.PictureBoxField400.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField400.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField400.TabIndex = 2240
        Me.PictureBoxField400.TabStop = False
        '
        'PictureBoxField401
        '
        Me.PictureBoxField401.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField401.Location = New System.Drawing.Point(130, 100)
        Me.PictureBoxField401.Name = "PictureBoxField401"
        Me.PictureBoxField401.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField401.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField401.TabIndex = 2241
        Me.PictureBoxField401.TabStop = False
        '
        'PictureBoxField402
        '
        Me.PictureBoxField402.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField402.Location = New System.Drawing.Point(130, 110)
        Me.PictureBoxField402.Name = "PictureBoxField402"
        Me.PictureBoxField402.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField402.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField402.TabIndex = 2242
        Me.PictureBoxField402.TabStop = False
        '
        'PictureBoxField403
        '
        Me.PictureBoxField403.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField403.Location = New System.Drawing.Point(130, 120)
        Me.PictureBoxField403.Name = "PictureBoxField403"
        Me.PictureBoxField403.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField403.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField403.TabIndex = 2243
        Me.PictureBoxField403.TabStop = False
        '
        'PictureBoxField404
        '
        Me.PictureBoxField404.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField404.Location = New System.Drawing.Point(130, 130)
        Me.PictureBoxField404.Name = "PictureBoxField404"
        Me.PictureBoxField404.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField404.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField404.TabIndex = 2244
        Me.PictureBoxField404.TabStop = False
        '
        'PictureBoxField405
        '
        Me.PictureBoxField405.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField405.Location = New System.Drawing.Point(130, 140)
        Me.PictureBoxField405.Name = "PictureBoxField405"
        Me.PictureBoxField405.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField405.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField405.TabIndex = 2245
        Me.PictureBoxField405.TabStop = False
        '
        'PictureBoxField406
        '
        Me.PictureBoxField406.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField406.Location = New System.Drawing.Point(130, 150)
        Me.PictureBoxField406.Name = "PictureBoxField406"
        Me.PictureBoxField406.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField406.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField406.TabIndex = 2246
        Me.PictureBoxField406.TabStop = False
        '
        'PictureBoxField407
        '
        Me.PictureBoxField407.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField407.Location = New System.Drawing.Point(130, 160)
        Me.PictureBoxField407.Name = "PictureBoxField407"
        Me.PictureBoxField407.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField407.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField407.TabIndex = 2247
        Me.PictureBoxField407.TabStop = False
        '
        'PictureBoxField408
        '
        Me.PictureBoxField408.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField408.Location = New System.Drawing.Point(130, 170)
        Me.PictureBoxField408.Name = "PictureBoxField408"
        Me.PictureBoxField408.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField408.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField408.TabIndex = 2248
        Me.PictureBoxField408.TabStop = False
        '
        'PictureBoxField409
        '
        Me.PictureBoxField409.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField409.Location = New System.Drawing.Point(130, 180)
        Me.PictureBoxField409.Name = "PictureBoxField409"
        Me.PictureBoxField409.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField409.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField409.TabIndex = 2249
        Me.PictureBoxField409.TabStop = False
        '
        'PictureBoxField410
        '
        Me.PictureBoxField410.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField410.Location = New System.Drawing.Point(130, 190)
        Me.PictureBoxField410.Name = "PictureBoxField410"
        Me.PictureBoxField410.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField410.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField410.TabIndex = 2250
        Me.PictureBoxField410.TabStop = False
        '
        'PictureBoxField411
        '
        Me.PictureBoxField411.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField411.Location = New System.Drawing.Point(130, 200)
        Me.PictureBoxField411.Name = "PictureBoxField411"
        Me.PictureBoxField411.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField411.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField411.TabIndex = 2251
        Me.PictureBoxField411.TabStop = False
        '
        'PictureBoxField412
        '
        Me.PictureBoxField412.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField412.Location = New System.Drawing.Point(130, 210)
        Me.PictureBoxField412.Name = "PictureBoxField412"
        Me.PictureBoxField412.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField412.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField412.TabIndex = 2252
        Me.PictureBoxField412.TabStop = False
        '
        'PictureBoxField413
        '
        Me.PictureBoxField413.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField413.Location = New System.Drawing.Point(130, 220)
        Me.PictureBoxField413.Name = "PictureBoxField413"
        Me.PictureBoxField413.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField413.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField413.TabIndex = 2253
        Me.PictureBoxField413.TabStop = False
        '
        'PictureBoxField414
        '
        Me.PictureBoxField414.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField414.Location = New System.Drawing.Point(130, 230)
        Me.PictureBoxField414.Name = "PictureBoxField414"
        Me.PictureBoxField414.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField414.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField414.TabIndex = 2254
        Me.PictureBoxField414.TabStop = False
        '
        'PictureBoxField415
        '
        Me.PictureBoxField415.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField415.Location = New System.Drawing.Point(130, 240)
        Me.PictureBoxField415.Name = "PictureBoxField415"
        Me.PictureBoxField415.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField415.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField415.TabIndex = 2255
        Me.PictureBoxField415.TabStop = False
        '
        'PictureBoxField416
        '
        Me.PictureBoxField416.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField416.Location = New System.Drawing.Point(130, 250)
        Me.PictureBoxField416.Name = "PictureBoxField416"
        Me.PictureBoxField416.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField416.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField416.TabIndex = 2256
        Me.PictureBoxField416.TabStop = False
        '
        'PictureBoxField417
        '
        Me.PictureBoxField417.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField417.Location = New System.Drawing.Point(130, 260)
        Me.PictureBoxField417.Name = "PictureBoxField417"
        Me.PictureBoxField417.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField417.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField417.TabIndex = 2257
        Me.PictureBoxField417.TabStop = False
        '
        'PictureBoxField418
        '
        Me.PictureBoxField418.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField418.Location = New System.Drawing.Point(130, 270)
        Me.PictureBoxField418.Name = "PictureBoxField418"
        Me.PictureBoxField418.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField418.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField418.TabIndex = 2258
        Me.PictureBoxField418.TabStop = False
        '
        'PictureBoxField419
        '
        Me.PictureBoxField419.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField419.Location = New System.Drawing.Point(130, 280)
        Me.PictureBoxField419.Name = "PictureBoxField419"
        Me.PictureBoxField419.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField419.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField419.TabIndex = 2259
        Me.PictureBoxField419.TabStop = False
        '
        'PictureBoxField420
        '
        Me.PictureBoxField420.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField420.Location = New System.Drawing.Point(130, 290)
        Me.PictureBoxField420.Name = "PictureBoxField420"
        Me.PictureBoxField420.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField420.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField420.TabIndex = 2260
        Me.PictureBoxField420.TabStop = False
        '
        'PictureBoxField421
        '
        Me.PictureBoxField421.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField421.Location = New System.Drawing.Point(140, 0)
        Me.PictureBoxField421.Name = "PictureBoxField421"
        Me.PictureBoxField421.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField421.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField421.TabIndex = 2261
        Me.PictureBoxField421.TabStop = False
        '
        'PictureBoxField422
        '
        Me.PictureBoxField422.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField422.Location = New System.Drawing.Point(140, 10)
        Me.PictureBoxField422.Name = "PictureBoxField422"
        Me.PictureBoxField422.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField422.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField422.TabIndex = 2262
        Me.PictureBoxField422.TabStop = False
        '
        'PictureBoxField423
        '
        Me.PictureBoxField423.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField423.Location = New System.Drawing.Point(140, 20)
        Me.PictureBoxField423.Name = "PictureBoxField423"
        Me.PictureBoxField423.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField423.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField423.TabIndex = 2263
        Me.PictureBoxField423.TabStop = False
        '
        'PictureBoxField424
        '
        Me.PictureBoxField424.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField424.Location = New System.Drawing.Point(140, 30)
        Me.PictureBoxField424.Name = "PictureBoxField424"
        Me.PictureBoxField424.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField424.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField424.TabIndex = 2264
        Me.PictureBoxField424.TabStop = False
        '
        'PictureBoxField425
        '
        Me.PictureBoxField425.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField425.Location = New System.Drawing.Point(140, 40)
        Me.PictureBoxField425.Name = "PictureBoxField425"
        Me.PictureBoxField425.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField425.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField425.TabIndex = 2265
        Me.PictureBoxField425.TabStop = False
        '
        'PictureBoxField426
        '
        Me.PictureBoxField426.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField426.Location = New System.Drawing.Point(140, 50)
        Me.PictureBoxField426.Name = "PictureBoxField426"
        Me.PictureBoxField426.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField426.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField426.TabIndex = 2266
        Me.PictureBoxField426.TabStop = False
        '
        'PictureBoxField427
        '
        Me.PictureBoxField427.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField427.Location = New System.Drawing.Point(140, 60)
        Me.PictureBoxField427.Name = "PictureBoxField427"
        Me.PictureBoxField427.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField427.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField427.TabIndex = 2267
        Me.PictureBoxField427.TabStop = False
        '
        'PictureBoxField428
        '
        Me.PictureBoxField428.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField428.Location = New System.Drawing.Point(140, 70)
        Me.PictureBoxField428.Name = "PictureBoxField428"
        Me.PictureBoxField428.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField428.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField428.TabIndex = 2268
        Me.PictureBoxField428.TabStop = False
        '
        'PictureBoxField429
        '
        Me.PictureBoxField429.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField429.Location = New System.Drawing.Point(140, 80)
        Me.PictureBoxField429.Name = "PictureBoxField429"
        Me.PictureBoxField429.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField429.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField429.TabIndex = 2269
        Me.PictureBoxField429.TabStop = False
        '
        'PictureBoxField430
        '
        Me.PictureBoxField430.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField430.Location = New System.Drawing.Point(140, 90)
        Me.PictureBoxField430.Name = "PictureBoxField430"
        Me.PictureBoxField430.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField430.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField430.TabIndex = 2270
        Me.PictureBoxField430.TabStop = False
        '
        'PictureBoxField431
        '
        Me.PictureBoxField431.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField431.Location = New System.Drawing.Point(140, 100)
        Me.PictureBoxField431.Name = "PictureBoxField431"
        Me.PictureBoxField431.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField431.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField431.TabIndex = 2271
        Me.PictureBoxField431.TabStop = False
        '
        'PictureBoxField432
        '
        Me.PictureBoxField432.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField432.Location = New System.Drawing.Point(140, 110)
        Me.PictureBoxField432.Name = "PictureBoxField432"
        Me.PictureBoxField432.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField432.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField432.TabIndex = 2272
        Me.PictureBoxField432.TabStop = False
        '
        'PictureBoxField433
        '
        Me.PictureBoxField433.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField433.Location = New System.Drawing.Point(140, 120)
        Me.PictureBoxField433.Name = "PictureBoxField433"
        Me.PictureBoxField433.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField433.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField433.TabIndex = 2273
        Me.PictureBoxField433.TabStop = False
        '
        'PictureBoxField434
        '
        Me.PictureBoxField434.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField434.Location = New System.Drawing.Point(140, 130)
        Me.PictureBoxField434.Name = "PictureBoxField434"
        Me.PictureBoxField434.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField434.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField434.TabIndex = 2274
        Me.PictureBoxField434.TabStop = False
        '
        'PictureBoxField435
        '
        Me.PictureBoxField435.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField435.Location = New System.Drawing.Point(140, 140)
        Me.PictureBoxField435.Name = "PictureBoxField435"
        Me.PictureBoxField435.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField435.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField435.TabIndex = 2275
        Me.PictureBoxField435.TabStop = False
        '
        'PictureBoxField436
        '
        Me.PictureBoxField436.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField436.Location = New System.Drawing.Point(140, 150)
        Me.PictureBoxField436.Name = "PictureBoxField436"
        Me.PictureBoxField436.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField436.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField436.TabIndex = 2276
        Me.PictureBoxField436.TabStop = False
        '
        'PictureBoxField437
        '
        Me.PictureBoxField437.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField437.Location = New System.Drawing.Point(140, 160)
        Me.PictureBoxField437.Name = "PictureBoxField437"
        Me.PictureBoxField437.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField437.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField437.TabIndex = 2277
        Me.PictureBoxField437.TabStop = False
        '
        'PictureBoxField438
        '
        Me.PictureBoxField438.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField438.Location = New System.Drawing.Point(140, 170)
        Me.PictureBoxField438.Name = "PictureBoxField438"
        Me.PictureBoxField438.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField438.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField438.TabIndex = 2278
        Me.PictureBoxField438.TabStop = False
        '
        'PictureBoxField439
        '
        Me.PictureBoxField439.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField439.Location = New System.Drawing.Point(140, 180)
        Me.PictureBoxField439.Name = "PictureBoxField439"
        Me.PictureBoxField439.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField439.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField439.TabIndex = 2279
        Me.PictureBoxField439.TabStop = False
        '
        'PictureBoxField440
        '
        Me.PictureBoxField440.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField440.Location = New System.Drawing.Point(140, 190)
        Me.PictureBoxField440.Name = "PictureBoxField440"
        Me.PictureBoxField440.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField440.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField440.TabIndex = 2280
        Me.PictureBoxField440.TabStop = False
        '
        'PictureBoxField441
        '
        Me.PictureBoxField441.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField441.Location = New System.Drawing.Point(140, 200)
        Me.PictureBoxField441.Name = "PictureBoxField441"
        Me.PictureBoxField441.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField441.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField441.TabIndex = 2281
        Me.PictureBoxField441.TabStop = False
        '
        'PictureBoxField442
        '
        Me.PictureBoxField442.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField442.Location = New System.Drawing.Point(140, 210)
        Me.PictureBoxField442.Name = "PictureBoxField442"
        Me.PictureBoxField442.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField442.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField442.TabIndex = 2282
        Me.PictureBoxField442.TabStop = False
        '
        'PictureBoxField443
        '
        Me.PictureBoxField443.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField443.Location = New System.Drawing.Point(140, 220)
        Me.PictureBoxField443.Name = "PictureBoxField443"
        Me.PictureBoxField443.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField443.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField443.TabIndex = 2283
        Me.PictureBoxField443.TabStop = False
        '
        'PictureBoxField444
        '
        Me.PictureBoxField444.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField444.Location = New System.Drawing.Point(140, 230)
        Me.PictureBoxField444.Name = "PictureBoxField444"
        Me.PictureBoxField444.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField444.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField444.TabIndex = 2284
        Me.PictureBoxField444.TabStop = False
        '
        'PictureBoxField445
        '
        Me.PictureBoxField445.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField445.Location = New System.Drawing.Point(140, 240)
        Me.PictureBoxField445.Name = "PictureBoxField445"
        Me.PictureBoxField445.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField445.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField445.TabIndex = 2285
        Me.PictureBoxField445.TabStop = False
        '
        'PictureBoxField446
        '
        Me.PictureBoxField446.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField446.Location = New System.Drawing.Point(140, 250)
        Me.PictureBoxField446.Name = "PictureBoxField446"
        Me.PictureBoxField446.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField446.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField446.TabIndex = 2286
        Me.PictureBoxField446.TabStop = False
        '
        'PictureBoxField447
        '
        Me.PictureBoxField447.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField447.Location = New System.Drawing.Point(140, 260)
        Me.PictureBoxField447.Name = "PictureBoxField447"
        Me.PictureBoxField447.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField447.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField447.TabIndex = 2287
        Me.PictureBoxField447.TabStop = False
        '
        'PictureBoxField448
        '
        Me.PictureBoxField448.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField448.Location = New System.Drawing.Point(140, 270)
        Me.PictureBoxField448.Name = "PictureBoxField448"
        Me.PictureBoxField448.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField448.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField448.TabIndex = 2288
        Me.PictureBoxField448.TabStop = False
        '
        'PictureBoxField449
        '
        Me.PictureBoxField449.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField449.Location = New System.Drawing.Point(140, 280)
        Me.PictureBoxField449.Name = "PictureBoxField449"
        Me.PictureBoxField449.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField449.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField449.TabIndex = 2289
        Me.PictureBoxField449.TabStop = False
        '
        'PictureBoxField450
        '
        Me.PictureBoxField450.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField450.Location = New System.Drawing.Point(140, 290)
        Me.PictureBoxField450.Name = "PictureBoxField450"
        Me.PictureBoxField450.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField450.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField450.TabIndex = 2290
        Me.PictureBoxField450.TabStop = False
        '
        'PictureBoxField451
        '
        Me.PictureBoxField451.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField451.Location = New System.Drawing.Point(150, 0)
        Me.PictureBoxField451.Name = "PictureBoxField451"
        Me.PictureBoxField451.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField451.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField451.TabIndex = 2291
        Me.PictureBoxField451.TabStop = False
        '
        'PictureBoxField452
        '
        Me.PictureBoxField452.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField452.Location = New System.Drawing.Point(150, 10)
        Me.PictureBoxField452.Name = "PictureBoxField452"
        Me.PictureBoxField452.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField452.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField452.TabIndex = 2292
        Me.PictureBoxField452.TabStop = False
        '
        'PictureBoxField453
        '
        Me.PictureBoxField453.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField453.Location = New System.Drawing.Point(150, 20)
        Me.PictureBoxField453.Name = "PictureBoxField453"
        Me.PictureBoxField453.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField453.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField453.TabIndex = 2293
        Me.PictureBoxField453.TabStop = False
        '
        'PictureBoxField454
        '
        Me.PictureBoxField454.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField454.Location = New System.Drawing.Point(150, 30)
        Me.PictureBoxField454.Name = "PictureBoxField454"
        Me.PictureBoxField454.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField454.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField454.TabIndex = 2294
        Me.PictureBoxField454.TabStop = False
        '
        'PictureBoxField455
        '
        Me.PictureBoxField455.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField455.Location = New System.Drawing.Point(150, 40)
        Me.PictureBoxField455.Name = "PictureBoxField455"
        Me.PictureBoxField455.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField455.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField455.TabIndex = 2295
        Me.PictureBoxField455.TabStop = False
        '
        'PictureBoxField456
        '
        Me.PictureBoxField456.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField456.Location = New System.Drawing.Point(150, 50)
        Me.PictureBoxField456.Name = "PictureBoxField456"
        Me.PictureBoxField456.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField456.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField456.TabIndex = 2296
        Me.PictureBoxField456.TabStop = False
        '
        'PictureBoxField457
        '
        Me.PictureBoxField457.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField457.Location = New System.Drawing.Point(150, 60)
        Me.PictureBoxField457.Name = "PictureBoxField457"
        Me.PictureBoxField457.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField457.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField457.TabIndex = 2297
        Me.PictureBoxField457.TabStop = False
        '
        'PictureBoxField458
        '
        Me.PictureBoxField458.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField458.Location = New System.Drawing.Point(150, 70)
        Me.PictureBoxField458.Name = "PictureBoxField458"
        Me.PictureBoxField458.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField458.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField458.TabIndex = 2298
        Me.PictureBoxField458.TabStop = False
        '
        'PictureBoxField459
        '
        Me.PictureBoxField459.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField459.Location = New System.Drawing.Point(150, 80)
        Me.PictureBoxField459.Name = "PictureBoxField459"
        Me.PictureBoxField459.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField459.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField459.TabIndex = 2299
        Me.PictureBoxField459.TabStop = False
        '
        'PictureBoxField460
        '
        Me.PictureBoxField460.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField460.Location = New System.Drawing.Point(150, 90)
        Me.PictureBoxField460.Name = "PictureBoxField460"
        Me.PictureBoxField460.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField460.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField460.TabIndex = 2300
        Me.PictureBoxField460.TabStop = False
        '
        'PictureBoxField461
        '
        Me.PictureBoxField461.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField461.Location = New System.Drawing.Point(150, 100)
        Me.PictureBoxField461.Name = "PictureBoxField461"
        Me.PictureBoxField461.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField461.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField461.TabIndex = 2301
        Me.PictureBoxField461.TabStop = False
        '
        'PictureBoxField462
        '
        Me.PictureBoxField462.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField462.Location = New System.Drawing.Point(150, 110)
        Me.PictureBoxField462.Name = "PictureBoxField462"
        Me.PictureBoxField462.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField462.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField462.TabIndex = 2302
        Me.PictureBoxField462.TabStop = False
        '
        'PictureBoxField463
        '
        Me.PictureBoxField463.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField463.Location = New System.Drawing.Point(150, 120)
        Me.PictureBoxField463.Name = "PictureBoxField463"
        Me.PictureBoxField463.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField463.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField463.TabIndex = 2303
        Me.PictureBoxField463.TabStop = False
        '
        'PictureBoxField464
        '
        Me.PictureBoxField464.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField464.Location = New System.Drawing.Point(150, 130)
        Me.PictureBoxField464.Name = "PictureBoxField464"
        Me.PictureBoxField464.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField464.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField464.TabIndex = 2304
        Me.PictureBoxField464.TabStop = False
        '
        'PictureBoxField465
        '
        Me.PictureBoxField465.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField465.Location = New System.Drawing.Point(150, 140)
        Me.PictureBoxField465.Name = "PictureBoxField465"
        Me.PictureBoxField465.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField465.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField465.TabIndex = 2305
        Me.PictureBoxField465.TabStop = False
        '
        'PictureBoxField466
        '
        Me.PictureBoxField466.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField466.Location = New System.Drawing.Point(150, 150)
        Me.PictureBoxField466.Name = "PictureBoxField466"
        Me.PictureBoxField466.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField466.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField466.TabIndex = 2306
        Me.PictureBoxField466.TabStop = False
        '
        'PictureBoxField467
        '
        Me.PictureBoxField467.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField467.Location = New System.Drawing.Point(150, 160)
        Me.PictureBoxField467.Name = "PictureBoxField467"
        Me.PictureBoxField467.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField467.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField467.TabIndex = 2307
        Me.PictureBoxField467.TabStop = False
        '
        'PictureBoxField468
        '
        Me.PictureBoxField468.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField468.Location = New System.Drawing.Point(150, 170)
        Me.PictureBoxField468.Name = "PictureBoxField468"
        Me.PictureBoxField468.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField468.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField468.TabIndex = 2308
        Me.PictureBoxField468.TabStop = False
        '
        'PictureBoxField469
        '
        Me.PictureBoxField469.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField469.Location = New System.Drawing.Point(150, 180)
        Me.PictureBoxField469.Name = "PictureBoxField469"
        Me.PictureBoxField469.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField469.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField469.TabIndex = 2309
        Me.PictureBoxField469.TabStop = False
        '
        'PictureBoxField470
        '
        Me.PictureBoxField470.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField470.Location = New System.Drawing.Point(150, 190)
        Me.PictureBoxField470.Name = "PictureBoxField470"
        Me.PictureBoxField470.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField470.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField470.TabIndex = 2310
        Me.PictureBoxField470.TabStop = False
        '
        'PictureBoxField471
        '
        Me.PictureBoxField471.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField471.Location = New System.Drawing.Point(150, 200)
        Me.PictureBoxField471.Name = "PictureBoxField471"
        Me.PictureBoxField471.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField471.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField471.TabIndex = 2311
        Me.PictureBoxField471.TabStop = False
        '
        'PictureBoxField472
        '
        Me.PictureBoxField472.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField472.Location = New System.Drawing.Point(150, 210)
        Me.PictureBoxField472.Name = "PictureBoxField472"
        Me.PictureBoxField472.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField472.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField472.TabIndex = 2312
        Me.PictureBoxField472.TabStop = False
        '
        'PictureBoxField473
        '
        Me.PictureBoxField473.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField473.Location = New System.Drawing.Point(150, 220)
        Me.PictureBoxField473.Name = "PictureBoxField473"
        Me.PictureBoxField473.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField473.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField473.TabIndex = 2313
        Me.PictureBoxField473.TabStop = False
        '
        'PictureBoxField474
        '
        Me.PictureBoxField474.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField474.Location = New System.Drawing.Point(150, 230)
        Me.PictureBoxField474.Name = "PictureBoxField474"
        Me.PictureBoxField474.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField474.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField474.TabIndex = 2314
        Me.PictureBoxField474.TabStop = False
        '
        'PictureBoxField475
        '
        Me.PictureBoxField475.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField475.Location = New System.Drawing.Point(150, 240)
        Me.PictureBoxField475.Name = "PictureBoxField475"
        Me.PictureBoxField475.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField475.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField475.TabIndex = 2315
        Me.PictureBoxField475.TabStop = False
        '
        'PictureBoxField476
        '
        Me.PictureBoxField476.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField476.Location = New System.Drawing.Point(150, 250)
        Me.PictureBoxField476.Name = "PictureBoxField476"
        Me.PictureBoxField476.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField476.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField476.TabIndex = 2316
        Me.PictureBoxField476.TabStop = False
        '
        'PictureBoxField477
        '
        Me.PictureBoxField477.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField477.Location = New System.Drawing.Point(150, 260)
        Me.PictureBoxField477.Name = "PictureBoxField477"
        Me.PictureBoxField477.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField477.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField477.TabIndex = 2317
        Me.PictureBoxField477.TabStop = False
        '
        'PictureBoxField478
        '
        Me.PictureBoxField478.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField478.Location = New System.Drawing.Point(150, 270)
        Me.PictureBoxField478.Name = "PictureBoxField478"
        Me.PictureBoxField478.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField478.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField478.TabIndex = 2318
        Me.PictureBoxField478.TabStop = False
        '
        'PictureBoxField479
        '
        Me.PictureBoxField479.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField479.Location = New System.Drawing.Point(150, 280)
        Me.PictureBoxField479.Name = "PictureBoxField479"
        Me.PictureBoxField479.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField479.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField479.TabIndex = 2319
        Me.PictureBoxField479.TabStop = False
        '
        'PictureBoxField480
        '
        Me.PictureBoxField480.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField480.Location = New System.Drawing.Point(150, 290)
        Me.PictureBoxField480.Name = "PictureBoxField480"
        Me.PictureBoxField480.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField480.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField480.TabIndex = 2320
        Me.PictureBoxField480.TabStop = False
        '
        'PictureBoxField481
        '
        Me.PictureBoxField481.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField481.Location = New System.Drawing.Point(160, 0)
        Me.PictureBoxField481.Name = "PictureBoxField481"
        Me.PictureBoxField481.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField481.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField481.TabIndex = 2321
        Me.PictureBoxField481.TabStop = False
        '
        'PictureBoxField482
        '
        Me.PictureBoxField482.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField482.Location = New System.Drawing.Point(160, 10)
        Me.PictureBoxField482.Name = "PictureBoxField482"
        Me.PictureBoxField482.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField482.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField482.TabIndex = 2322
        Me.PictureBoxField482.TabStop = False
        '
        'PictureBoxField483
        '
        Me.PictureBoxField483.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField483.Location = New System.Drawing.Point(160, 20)
        Me.PictureBoxField483.Name = "PictureBoxField483"
        Me.PictureBoxField483.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField483.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField483.TabIndex = 2323
        Me.PictureBoxField483.TabStop = False
        '
        'PictureBoxField484
        '
        Me.PictureBoxField484.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField484.Location = New System.Drawing.Point(160, 30)
        Me.PictureBoxField484.Name = "PictureBoxField484"
        Me.PictureBoxField484.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField484.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField484.TabIndex = 2324
        Me.PictureBoxField484.TabStop = False
        '
        'PictureBoxField485
        '
        Me.PictureBoxField485.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField485.Location = New System.Drawing.Point(160, 40)
        Me.PictureBoxField485.Name = "PictureBoxField485"
        Me.PictureBoxField485.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField485.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField485.TabIndex = 2325
        Me.PictureBoxField485.TabStop = False
        '
        'PictureBoxField486
        '
        Me.PictureBoxField486.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField486.Location = New System.Drawing.Point(160, 50)
        Me.PictureBoxField486.Name = "PictureBoxField486"
        Me.PictureBoxField486.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField486.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField486.TabIndex = 2326
        Me.PictureBoxField486.TabStop = False
        '
        'PictureBoxField487
        '
        Me.PictureBoxField487.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField487.Location = New System.Drawing.Point(160, 60)
        Me.PictureBoxField487.Name = "PictureBoxField487"
        Me.PictureBoxField487.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField487.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField487.TabIndex = 2327
        Me.PictureBoxField487.TabStop = False
        '
        'PictureBoxField488
        '
        Me.PictureBoxField488.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField488.Location = New System.Drawing.Point(160, 70)
        Me.PictureBoxField488.Name = "PictureBoxField488"
        Me.PictureBoxField488.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField488.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField488.TabIndex = 2328
        Me.PictureBoxField488.TabStop = False
        '
        'PictureBoxField489
        '
        Me.PictureBoxField489.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField489.Location = New System.Drawing.Point(160, 80)
        Me.PictureBoxField489.Name = "PictureBoxField489"
        Me.PictureBoxField489.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField489.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField489.TabIndex = 2329
        Me.PictureBoxField489.TabStop = False
        '
        'PictureBoxField490
        '
        Me.PictureBoxField490.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField490.Location = New System.Drawing.Point(160, 90)
        Me.PictureBoxField490.Name = "PictureBoxField490"
        Me.PictureBoxField490.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField490.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField490.TabIndex = 2330
        Me.PictureBoxField490.TabStop = False
        '
        'PictureBoxField491
        '
        Me.PictureBoxField491.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField491.Location = New System.Drawing.Point(160, 100)
        Me.PictureBoxField491.Name = "PictureBoxField491"
        Me.PictureBoxField491.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField491.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField491.TabIndex = 2331
        Me.PictureBoxField491.TabStop = False
        '
        'PictureBoxField492
        '
        Me.PictureBoxField492.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField492.Location = New System.Drawing.Point(160, 110)
        Me.PictureBoxField492.Name = "PictureBoxField492"
        Me.PictureBoxField492.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField492.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField492.TabIndex = 2332
        Me.PictureBoxField492.TabStop = False
        '
        'PictureBoxField493
        '
        Me.PictureBoxField493.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField493.Location = New System.Drawing.Point(160, 120)
        Me.PictureBoxField493.Name = "PictureBoxField493"
        Me.PictureBoxField493.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField493.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField493.TabIndex = 2333
        Me.PictureBoxField493.TabStop = False
        '
        'PictureBoxField494
        '
        Me.PictureBoxField494.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField494.Location = New System.Drawing.Point(160, 130)
        Me.PictureBoxField494.Name = "PictureBoxField494"
        Me.PictureBoxField494.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField494.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField494.TabIndex = 2334
        Me.PictureBoxField494.TabStop = False
        '
        'PictureBoxField495
        '
        Me.PictureBoxField495.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField495.Location = New System.Drawing.Point(160, 140)
        Me.PictureBoxField495.Name = "PictureBoxField495"
        Me.PictureBoxField495.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField495.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField495.TabIndex = 2335
        Me.PictureBoxField495.TabStop = False
        '
        'PictureBoxField496
        '
        Me.PictureBoxField496.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField496.Location = New System.Drawing.Point(160, 150)
        Me.PictureBoxField496.Name = "PictureBoxField496"
        Me.PictureBoxField496.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField496.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField496.TabIndex = 2336
        Me.PictureBoxField496.TabStop = False
        '
        'PictureBoxField497
        '
        Me.PictureBoxField497.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField497.Location = New System.Drawing.Point(160, 160)
        Me.PictureBoxField497.Name = "PictureBoxField497"
        Me.PictureBoxField497.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField497.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField497.TabIndex = 2337
        Me.PictureBoxField497.TabStop = False
        '
        'PictureBoxField498
        '
        Me.PictureBoxField498.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField498.Location = New System.Drawing.Point(160, 170)
        Me.PictureBoxField498.Name = "PictureBoxField498"
        Me.PictureBoxField498.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField498.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField498.TabIndex = 2338
        Me.PictureBoxField498.TabStop = False
        '
        'PictureBoxField499
        '
        Me.PictureBoxField499.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField499.Location = New System.Drawing.Point(160, 180)
        Me.PictureBoxField499.Name = "PictureBoxField499"
        Me.PictureBoxField499.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField499.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField499.TabIndex = 2339
        Me.PictureBoxField499.TabStop = False
        '
        'PictureBoxField500
        '
        Me.PictureBoxField500.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField500.Location = New System.Drawing.Point(160, 190)
        Me.PictureBoxField500.Name = "PictureBoxField500"
        Me.PictureBoxField500.Size = New System.Drawing.Size(10, 10)
    End Sub

End Class
