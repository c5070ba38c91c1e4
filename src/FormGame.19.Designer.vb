Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()


        '
        'PictureBoxField1344
        '
        Me.PictureBoxField1344.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1344.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1344.TabIndex = 3184
        Me.PictureBoxField1344.TabStop = False
        '
        'PictureBoxField1345
        '
        Me.PictureBoxField1345.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1345.Location = New System.Drawing.Point(440, 240)
        Me.PictureBoxField1345.Name = "PictureBoxField1345"
        Me.PictureBoxField1345.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1345.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1345.TabIndex = 3185
        Me.PictureBoxField1345.TabStop = False
        '
        'PictureBoxField1346
        '
        Me.PictureBoxField1346.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1346.Location = New System.Drawing.Point(440, 250)
        Me.PictureBoxField1346.Name = "PictureBoxField1346"
        Me.PictureBoxField1346.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1346.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1346.TabIndex = 3186
        Me.PictureBoxField1346.TabStop = False
        '
        'PictureBoxField1347
        '
        Me.PictureBoxField1347.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1347.Location = New System.Drawing.Point(440, 260)
        Me.PictureBoxField1347.Name = "PictureBoxField1347"
        Me.PictureBoxField1347.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1347.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1347.TabIndex = 3187
        Me.PictureBoxField1347.TabStop = False
        '
        'PictureBoxField1348
        '
        Me.PictureBoxField1348.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1348.Location = New System.Drawing.Point(440, 270)
        Me.PictureBoxField1348.Name = "PictureBoxField1348"
        Me.PictureBoxField1348.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1348.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1348.TabIndex = 3188
        Me.PictureBoxField1348.TabStop = False
        '
        'PictureBoxField1349
        '
        Me.PictureBoxField1349.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1349.Location = New System.Drawing.Point(440, 280)
        Me.PictureBoxField1349.Name = "PictureBoxField1349"
        Me.PictureBoxField1349.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1349.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1349.TabIndex = 3189
        Me.PictureBoxField1349.TabStop = False
        '
        'PictureBoxField1350
        '
        Me.PictureBoxField1350.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1350.Location = New System.Drawing.Point(440, 290)
        Me.PictureBoxField1350.Name = "PictureBoxField1350"
        Me.PictureBoxField1350.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1350.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1350.TabIndex = 3190
        Me.PictureBoxField1350.TabStop = False
        '
        'PictureBoxField1351
        '
        Me.PictureBoxField1351.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1351.Location = New System.Drawing.Point(450, 0)
        Me.PictureBoxField1351.Name = "PictureBoxField1351"
        Me.PictureBoxField1351.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1351.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1351.TabIndex = 3191
        Me.PictureBoxField1351.TabStop = False
        '
        'PictureBoxField1352
        '
        Me.PictureBoxField1352.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1352.Location = New System.Drawing.Point(450, 10)
        Me.PictureBoxField1352.Name = "PictureBoxField1352"
        Me.PictureBoxField1352.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1352.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1352.TabIndex = 3192
        Me.PictureBoxField1352.TabStop = False
        '
        'PictureBoxField1353
        '
        Me.PictureBoxField1353.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1353.Location = New System.Drawing.Point(450, 20)
        Me.PictureBoxField1353.Name = "PictureBoxField1353"
        Me.PictureBoxField1353.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1353.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1353.TabIndex = 3193
        Me.PictureBoxField1353.TabStop = False
        '
        'PictureBoxField1354
        '
        Me.PictureBoxField1354.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1354.Location = New System.Drawing.Point(450, 30)
        Me.PictureBoxField1354.Name = "PictureBoxField1354"
        Me.PictureBoxField1354.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1354.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1354.TabIndex = 3194
        Me.PictureBoxField1354.TabStop = False
        '
        'PictureBoxField1355
        '
        Me.PictureBoxField1355.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1355.Location = New System.Drawing.Point(450, 40)
        Me.PictureBoxField1355.Name = "PictureBoxField1355"
        Me.PictureBoxField1355.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1355.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1355.TabIndex = 3195
        Me.PictureBoxField1355.TabStop = False
        '
        'PictureBoxField1356
        '
        Me.PictureBoxField1356.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1356.Location = New System.Drawing.Point(450, 50)
        Me.PictureBoxField1356.Name = "PictureBoxField1356"
        Me.PictureBoxField1356.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1356.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1356.TabIndex = 3196
        Me.PictureBoxField1356.TabStop = False
        '
        'PictureBoxField1357
        '
        Me.PictureBoxField1357.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1357.Location = New System.Drawing.Point(450, 60)
        Me.PictureBoxField1357.Name = "PictureBoxField1357"
        Me.PictureBoxField1357.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1357.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1357.TabIndex = 3197
        Me.PictureBoxField1357.TabStop = False
        '
        'PictureBoxField1358
        '
        Me.PictureBoxField1358.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1358.Location = New System.Drawing.Point(450, 70)
        Me.PictureBoxField1358.Name = "PictureBoxField1358"
        Me.PictureBoxField1358.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1358.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1358.TabIndex = 3198
        Me.PictureBoxField1358.TabStop = False
        '
        'PictureBoxField1359
        '
        Me.PictureBoxField1359.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1359.Location = New System.Drawing.Point(450, 80)
        Me.PictureBoxField1359.Name = "PictureBoxField1359"
        Me.PictureBoxField1359.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1359.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1359.TabIndex = 3199
        Me.PictureBoxField1359.TabStop = False
        '
        'PictureBoxField1360
        '
        Me.PictureBoxField1360.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1360.Location = New System.Drawing.Point(450, 90)
        Me.PictureBoxField1360.Name = "PictureBoxField1360"
        Me.PictureBoxField1360.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1360.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1360.TabIndex = 3200
        Me.PictureBoxField1360.TabStop = False
        '
        'PictureBoxField1361
        '
        Me.PictureBoxField1361.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1361.Location = New System.Drawing.Point(450, 100)
        Me.PictureBoxField1361.Name = "PictureBoxField1361"
        Me.PictureBoxField1361.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1361.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1361.TabIndex = 3201
        Me.PictureBoxField1361.TabStop = False
        '
        'PictureBoxField1362
        '
        Me.PictureBoxField1362.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1362.Location = New System.Drawing.Point(450, 110)
        Me.PictureBoxField1362.Name = "PictureBoxField1362"
        Me.PictureBoxField1362.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1362.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1362.TabIndex = 3202
        Me.PictureBoxField1362.TabStop = False
        '
        'PictureBoxField1363
        '
        Me.PictureBoxField1363.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1363.Location = New System.Drawing.Point(450, 120)
        Me.PictureBoxField1363.Name = "PictureBoxField1363"
        Me.PictureBoxField1363.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1363.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1363.TabIndex = 3203
        Me.PictureBoxField1363.TabStop = False
        '
        'PictureBoxField1364
        '
        Me.PictureBoxField1364.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1364.Location = New System.Drawing.Point(450, 130)
        Me.PictureBoxField1364.Name = "PictureBoxField1364"
        Me.PictureBoxField1364.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1364.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1364.TabIndex = 3204
        Me.PictureBoxField1364.TabStop = False
        '
        'PictureBoxField1365
        '
        Me.PictureBoxField1365.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1365.Location = New System.Drawing.Point(450, 140)
        Me.PictureBoxField1365.Name = "PictureBoxField1365"
        Me.PictureBoxField1365.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1365.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1365.TabIndex = 3205
        Me.PictureBoxField1365.TabStop = False
        '
        'PictureBoxField1366
        '
        Me.PictureBoxField1366.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1366.Location = New System.Drawing.Point(450, 150)
        Me.PictureBoxField1366.Name = "PictureBoxField1366"
        Me.PictureBoxField1366.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1366.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1366.TabIndex = 3206
        Me.PictureBoxField1366.TabStop = False
        '
        'PictureBoxField1367
        '
        Me.PictureBoxField1367.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1367.Location = New System.Drawing.Point(450, 160)
        Me.PictureBoxField1367.Name = "PictureBoxField1367"
        Me.PictureBoxField1367.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1367.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1367.TabIndex = 3207
        Me.PictureBoxField1367.TabStop = False
        '
        'PictureBoxField1368
        '
        Me.PictureBoxField1368.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1368.Location = New System.Drawing.Point(450, 170)
        Me.PictureBoxField1368.Name = "PictureBoxField1368"
        Me.PictureBoxField1368.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1368.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1368.TabIndex = 3208
        Me.PictureBoxField1368.TabStop = False
        '
        'PictureBoxField1369
        '
        Me.PictureBoxField1369.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1369.Location = New System.Drawing.Point(450, 180)
        Me.PictureBoxField1369.Name = "PictureBoxField1369"
        Me.PictureBoxField1369.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1369.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1369.TabIndex = 3209
        Me.PictureBoxField1369.TabStop = False
        '
        'PictureBoxField1370
        '
        Me.PictureBoxField1370.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1370.Location = New System.Drawing.Point(450, 190)
        Me.PictureBoxField1370.Name = "PictureBoxField1370"
        Me.PictureBoxField1370.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1370.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1370.TabIndex = 3210
        Me.PictureBoxField1370.TabStop = False
        '
        'PictureBoxField1371
        '
        Me.PictureBoxField1371.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1371.Location = New System.Drawing.Point(450, 200)
        Me.PictureBoxField1371.Name = "PictureBoxField1371"
        Me.PictureBoxField1371.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1371.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1371.TabIndex = 3211
        Me.PictureBoxField1371.TabStop = False
        '
        'PictureBoxField1372
        '
        Me.PictureBoxField1372.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1372.Location = New System.Drawing.Point(450, 210)
        Me.PictureBoxField1372.Name = "PictureBoxField1372"
        Me.PictureBoxField1372.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1372.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1372.TabIndex = 3212
        Me.PictureBoxField1372.TabStop = False
        '
        'PictureBoxField1373
        '
        Me.PictureBoxField1373.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1373.Location = New System.Drawing.Point(450, 220)
        Me.PictureBoxField1373.Name = "PictureBoxField1373"
        Me.PictureBoxField1373.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1373.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1373.TabIndex = 3213
        Me.PictureBoxField1373.TabStop = False
        '
        'PictureBoxField1374
        '
        Me.PictureBoxField1374.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1374.Location = New System.Drawing.Point(450, 230)
        Me.PictureBoxField1374.Name = "PictureBoxField1374"
        Me.PictureBoxField1374.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1374.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1374.TabIndex = 3214
        Me.PictureBoxField1374.TabStop = False
        '
        'PictureBoxField1375
        '
        Me.PictureBoxField1375.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1375.Location = New System.Drawing.Point(450, 240)
        Me.PictureBoxField1375.Name = "PictureBoxField1375"
        Me.PictureBoxField1375.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1375.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1375.TabIndex = 3215
        Me.PictureBoxField1375.TabStop = False
        '
        'PictureBoxField1376
        '
        Me.PictureBoxField1376.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1376.Location = New System.Drawing.Point(450, 250)
        Me.PictureBoxField1376.Name = "PictureBoxField1376"
        Me.PictureBoxField1376.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1376.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1376.TabIndex = 3216
        Me.PictureBoxField1376.TabStop = False
        '
        'PictureBoxField1377
        '
        Me.PictureBoxField1377.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1377.Location = New System.Drawing.Point(450, 260)
        Me.PictureBoxField1377.Name = "PictureBoxField1377"
        Me.PictureBoxField1377.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1377.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1377.TabIndex = 3217
        Me.PictureBoxField1377.TabStop = False
        '
        'PictureBoxField1378
        '
        Me.PictureBoxField1378.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1378.Location = New System.Drawing.Point(450, 270)
        Me.PictureBoxField1378.Name = "PictureBoxField1378"
        Me.PictureBoxField1378.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1378.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1378.TabIndex = 3218
        Me.PictureBoxField1378.TabStop = False
        '
        'PictureBoxField1379
        '
        Me.PictureBoxField1379.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1379.Location = New System.Drawing.Point(450, 280)
        Me.PictureBoxField1379.Name = "PictureBoxField1379"
        Me.PictureBoxField1379.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1379.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1379.TabIndex = 3219
        Me.PictureBoxField1379.TabStop = False
        '
        'PictureBoxField1380
        '
        Me.PictureBoxField1380.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1380.Location = New System.Drawing.Point(450, 290)
        Me.PictureBoxField1380.Name = "PictureBoxField1380"
        Me.PictureBoxField1380.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1380.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1380.TabIndex = 3220
        Me.PictureBoxField1380.TabStop = False
        '
        'PictureBoxField1381
        '
        Me.PictureBoxField1381.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1381.Location = New System.Drawing.Point(460, 0)
        Me.PictureBoxField1381.Name = "PictureBoxField1381"
        Me.PictureBoxField1381.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1381.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1381.TabIndex = 3221
        Me.PictureBoxField1381.TabStop = False
        '
        'PictureBoxField1382
        '
        Me.PictureBoxField1382.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1382.Location = New System.Drawing.Point(460, 10)
        Me.PictureBoxField1382.Name = "PictureBoxField1382"
        Me.PictureBoxField1382.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1382.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1382.TabIndex = 3222
        Me.PictureBoxField1382.TabStop = False
        '
        'PictureBoxField1383
        '
        Me.PictureBoxField1383.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1383.Location = New System.Drawing.Point(460, 20)
        Me.PictureBoxField1383.Name = "PictureBoxField1383"
        Me.PictureBoxField1383.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1383.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1383.TabIndex = 3223
        Me.PictureBoxField1383.TabStop = False
        '
        'PictureBoxField1384
        '
        Me.PictureBoxField1384.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1384.Location = New System.Drawing.Point(460, 30)
        Me.PictureBoxField1384.Name = "PictureBoxField1384"
        Me.PictureBoxField1384.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1384.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1384.TabIndex = 3224
        Me.PictureBoxField1384.TabStop = False
        '
        'PictureBoxField1385
        '
        Me.PictureBoxField1385.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1385.Location = New System.Drawing.Point(460, 40)
        Me.PictureBoxField1385.Name = "PictureBoxField1385"
        Me.PictureBoxField1385.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1385.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1385.TabIndex = 3225
        Me.PictureBoxField1385.TabStop = False
        '
        'PictureBoxField1386
        '
        Me.PictureBoxField1386.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1386.Location = New System.Drawing.Point(460, 50)
        Me.PictureBoxField1386.Name = "PictureBoxField1386"
        Me.PictureBoxField1386.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1386.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1386.TabIndex = 3226
        Me.PictureBoxField1386.TabStop = False
        '
        'PictureBoxField1387
        '
        Me.PictureBoxField1387.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1387.Location = New System.Drawing.Point(460, 60)
        Me.PictureBoxField1387.Name = "PictureBoxField1387"
        Me.PictureBoxField1387.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1387.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1387.TabIndex = 3227
        Me.PictureBoxField1387.TabStop = False
        '
        'PictureBoxField1388
        '
        Me.PictureBoxField1388.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1388.Location = New System.Drawing.Point(460, 70)
        Me.PictureBoxField1388.Name = "PictureBoxField1388"
        Me.PictureBoxField1388.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1388.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1388.TabIndex = 3228
        Me.PictureBoxField1388.TabStop = False
        '
        'PictureBoxField1389
        '
        Me.PictureBoxField1389.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1389.Location = New System.Drawing.Point(460, 80)
        Me.PictureBoxField1389.Name = "PictureBoxField1389"
        Me.PictureBoxField1389.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1389.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1389.TabIndex = 3229
        Me.PictureBoxField1389.TabStop = False
        '
        'PictureBoxField1390
        '
        Me.PictureBoxField1390.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1390.Location = New System.Drawing.Point(460, 90)
        Me.PictureBoxField1390.Name = "PictureBoxField1390"
        Me.PictureBoxField1390.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1390.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1390.TabIndex = 3230
        Me.PictureBoxField1390.TabStop = False
        '
        'PictureBoxField1391
        '
        Me.PictureBoxField1391.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1391.Location = New System.Drawing.Point(460, 100)
        Me.PictureBoxField1391.Name = "PictureBoxField1391"
        Me.PictureBoxField1391.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1391.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1391.TabIndex = 3231
        Me.PictureBoxField1391.TabStop = False
        '
        'PictureBoxField1392
        '
        Me.PictureBoxField1392.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1392.Location = New System.Drawing.Point(460, 110)
        Me.PictureBoxField1392.Name = "PictureBoxField1392"
        Me.PictureBoxField1392.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1392.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1392.TabIndex = 3232
        Me.PictureBoxField1392.TabStop = False
        '
        'PictureBoxField1393
        '
        Me.PictureBoxField1393.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1393.Location = New System.Drawing.Point(460, 120)
        Me.PictureBoxField1393.Name = "PictureBoxField1393"
        Me.PictureBoxField1393.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1393.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1393.TabIndex = 3233
        Me.PictureBoxField1393.TabStop = False
        '
        'PictureBoxField1394
        '
        Me.PictureBoxField1394.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1394.Location = New System.Drawing.Point(460, 130)
        Me.PictureBoxField1394.Name = "PictureBoxField1394"
        Me.PictureBoxField1394.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1394.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1394.TabIndex = 3234
        Me.PictureBoxField1394.TabStop = False
        '
        'PictureBoxField1395
        '
        Me.PictureBoxField1395.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1395.Location = New System.Drawing.Point(460, 140)
        Me.PictureBoxField1395.Name = "PictureBoxField1395"
        Me.PictureBoxField1395.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1395.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1395.TabIndex = 3235
        Me.PictureBoxField1395.TabStop = False
        '
        'PictureBoxField1396
        '
        Me.PictureBoxField1396.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1396.Location = New System.Drawing.Point(460, 150)
        Me.PictureBoxField1396.Name = "PictureBoxField1396"
        Me.PictureBoxField1396.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1396.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1396.TabIndex = 3236
        Me.PictureBoxField1396.TabStop = False
        '
        'PictureBoxField1397
        '
        Me.PictureBoxField1397.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1397.Location = New System.Drawing.Point(460, 160)
        Me.PictureBoxField1397.Name = "PictureBoxField1397"
        Me.PictureBoxField1397.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1397.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1397.TabIndex = 3237
        Me.PictureBoxField1397.TabStop = False
        '
        'PictureBoxField1398
        '
        Me.PictureBoxField1398.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1398.Location = New System.Drawing.Point(460, 170)
        Me.PictureBoxField1398.Name = "PictureBoxField1398"
        Me.PictureBoxField1398.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1398.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1398.TabIndex = 3238
        Me.PictureBoxField1398.TabStop = False
        '
        'PictureBoxField1399
        '
        Me.PictureBoxField1399.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1399.Location = New System.Drawing.Point(460, 180)
        Me.PictureBoxField1399.Name = "PictureBoxField1399"
        Me.PictureBoxField1399.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1399.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1399.TabIndex = 3239
        Me.PictureBoxField1399.TabStop = False
        '
        'PictureBoxField1400
        '
        Me.PictureBoxField1400.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1400.Location = New System.Drawing.Point(460, 190)
        Me.PictureBoxField1400.Name = "PictureBoxField1400"
        Me.PictureBoxField1400.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1400.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1400.TabIndex = 3240
        Me.PictureBoxField1400.TabStop = False
        '
        'PictureBoxField1401
        '
        Me.PictureBoxField1401.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1401.Location = New System.Drawing.Point(460, 200)
        Me.PictureBoxField1401.Name = "PictureBoxField1401"
        Me.PictureBoxField1401.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1401.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1401.TabIndex = 3241
        Me.PictureBoxField1401.TabStop = False
        '
        'PictureBoxField1402
        '
        Me.PictureBoxField1402.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1402.Location = New System.Drawing.Point(460, 210)
        Me.PictureBoxField1402.Name = "PictureBoxField1402"
        Me.PictureBoxField1402.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1402.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1402.TabIndex = 3242
        Me.PictureBoxField1402.TabStop = False
        '
        'PictureBoxField1403
        '
        Me.PictureBoxField1403.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1403.Location = New System.Drawing.Point(460, 220)
        Me.PictureBoxField1403.Name = "PictureBoxField1403"
        Me.PictureBoxField1403.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1403.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1403.TabIndex = 3243
        Me.PictureBoxField1403.TabStop = False
        '
        'PictureBoxField1404
        '
        Me.PictureBoxField1404.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1404.Location = New System.Drawing.Point(460, 230)
        Me.PictureBoxField1404.Name = "PictureBoxField1404"
        Me.PictureBoxField1404.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1404.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1404.TabIndex = 3244
        Me.PictureBoxField1404.TabStop = False
        '
        'PictureBoxField1405
        '
        Me.PictureBoxField1405.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1405.Location = New System.Drawing.Point(460, 240)
        Me.PictureBoxField1405.Name = "PictureBoxField1405"
        Me.PictureBoxField1405.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1405.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1405.TabIndex = 3245
        Me.PictureBoxField1405.TabStop = False
        '
        'PictureBoxField1406
        '
        Me.PictureBoxField1406.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1406.Location = New System.Drawing.Point(460, 250)
        Me.PictureBoxField1406.Name = "PictureBoxField1406"
        Me.PictureBoxField1406.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1406.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1406.TabIndex = 3246
        Me.PictureBoxField1406.TabStop = False
        '
        'PictureBoxField1407
        '
        Me.PictureBoxField1407.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1407.Location = New System.Drawing.Point(460, 260)
        Me.PictureBoxField1407.Name = "PictureBoxField1407"
        Me.PictureBoxField1407.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1407.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1407.TabIndex = 3247
        Me.PictureBoxField1407.TabStop = False
        '
        'PictureBoxField1408
        '
        Me.PictureBoxField1408.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1408.Location = New System.Drawing.Point(460, 270)
        Me.PictureBoxField1408.Name = "PictureBoxField1408"
        Me.PictureBoxField1408.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1408.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1408.TabIndex = 3248
        Me.PictureBoxField1408.TabStop = False
        '
        'PictureBoxField1409
        '
        Me.PictureBoxField1409.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1409.Location = New System.Drawing.Point(460, 280)
        Me.PictureBoxField1409.Name = "PictureBoxField1409"
        Me.PictureBoxField1409.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1409.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1409.TabIndex = 3249
        Me.PictureBoxField1409.TabStop = False
        '
        'PictureBoxField1410
        '
        Me.PictureBoxField1410.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1410.Location = New System.Drawing.Point(460, 290)
        Me.PictureBoxField1410.Name = "PictureBoxField1410"
        Me.PictureBoxField1410.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1410.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1410.TabIndex = 3250
        Me.PictureBoxField1410.TabStop = False
        '
        'PictureBoxField1411
        '
        Me.PictureBoxField1411.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1411.Location = New System.Drawing.Point(470, 0)
        Me.PictureBoxField1411.Name = "PictureBoxField1411"
        Me.PictureBoxField1411.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1411.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1411.TabIndex = 3251
        Me.PictureBoxField1411.TabStop = False
        '
        'PictureBoxField1412
        '
        Me.PictureBoxField1412.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1412.Location = New System.Drawing.Point(470, 10)
        Me.PictureBoxField1412.Name = "PictureBoxField1412"
        Me.PictureBoxField1412.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1412.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1412.TabIndex = 3252
        Me.PictureBoxField1412.TabStop = False
        '
        'PictureBoxField1413
        '
        Me.PictureBoxField1413.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1413.Location = New System.Drawing.Point(470, 20)
        Me.PictureBoxField1413.Name = "PictureBoxField1413"
        Me.PictureBoxField1413.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1413.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1413.TabIndex = 3253
        Me.PictureBoxField1413.TabStop = False
        '
        'PictureBoxField1414
        '
        Me.PictureBoxField1414.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1414.Location = New System.Drawing.Point(470, 30)
        Me.PictureBoxField1414.Name = "PictureBoxField1414"
        Me.PictureBoxField1414.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1414.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1414.TabIndex = 3254
        Me.PictureBoxField1414.TabStop = False
        '
        'PictureBoxField1415
        '
        Me.PictureBoxField1415.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1415.Location = New System.Drawing.Point(470, 40)
        Me.PictureBoxField1415.Name = "PictureBoxField1415"
        Me.PictureBoxField1415.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1415.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1415.TabIndex = 3255
        Me.PictureBoxField1415.TabStop = False
        '
        'PictureBoxField1416
        '
        Me.PictureBoxField1416.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1416.Location = New System.Drawing.Point(470, 50)
        Me.PictureBoxField1416.Name = "PictureBoxField1416"
        Me.PictureBoxField1416.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1416.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1416.TabIndex = 3256
        Me.PictureBoxField1416.TabStop = False
        '
        'PictureBoxField1417
        '
        Me.PictureBoxField1417.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1417.Location = New System.Drawing.Point(470, 60)
        Me.PictureBoxField1417.Name = "PictureBoxField1417"
        Me.PictureBoxField1417.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1417.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1417.TabIndex = 3257
        Me.PictureBoxField1417.TabStop = False
        '
        'PictureBoxField1418
        '
        Me.PictureBoxField1418.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1418.Location = New System.Drawing.Point(470, 70)
        Me.PictureBoxField1418.Name = "PictureBoxField1418"
        Me.PictureBoxField1418.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1418.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1418.TabIndex = 3258
        Me.PictureBoxField1418.TabStop = False
        '
        'PictureBoxField1419
        '
        Me.PictureBoxField1419.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1419.Location = New System.Drawing.Point(470, 80)
        Me.PictureBoxField1419.Name = "PictureBoxField1419"
        Me.PictureBoxField1419.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1419.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1419.TabIndex = 3259
        Me.PictureBoxField1419.TabStop = False
        '
        'PictureBoxField1420
        '
        Me.PictureBoxField1420.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1420.Location = New System.Drawing.Point(470, 90)
        Me.PictureBoxField1420.Name = "PictureBoxField1420"
        Me.PictureBoxField1420.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1420.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1420.TabIndex = 3260
        Me.PictureBoxField1420.TabStop = False
        '
        'PictureBoxField1421
        '
        Me.PictureBoxField1421.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1421.Location = New System.Drawing.Point(470, 100)
        Me.PictureBoxField1421.Name = "PictureBoxField1421"
        Me.PictureBoxField1421.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1421.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1421.TabIndex = 3261
        Me.PictureBoxField1421.TabStop = False
        '
        'PictureBoxField1422
        '
        Me.PictureBoxField1422.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1422.Location = New System.Drawing.Point(470, 110)
        Me.PictureBoxField1422.Name = "PictureBoxField1422"
        Me.PictureBoxField1422.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1422.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1422.TabIndex = 3262
        Me.PictureBoxField1422.TabStop = False
        '
        'PictureBoxField1423
        '
        Me.PictureBoxField1423.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1423.Location = New System.Drawing.Point(470, 120)
        Me.PictureBoxField1423.Name = "PictureBoxField1423"
        Me.PictureBoxField1423.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1423.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1423.TabIndex = 3263
        Me.PictureBoxField1423.TabStop = False
        '
        'PictureBoxField1424
        '
        Me.PictureBoxField1424.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1424.Location = New System.Drawing.Point(470, 130)
        Me.PictureBoxField1424.Name = "PictureBoxField1424"
        Me.PictureBoxField1424.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1424.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1424.TabIndex = 3264
        Me.PictureBoxField1424.TabStop = False
        '
        'PictureBoxField1425
        '
        Me.PictureBoxField1425.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1425.Location = New System.Drawing.Point(470, 140)
        Me.PictureBoxField1425.Name = "PictureBoxField1425"
        Me.PictureBoxField1425.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1425.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1425.TabIndex = 3265
        Me.PictureBoxField1425.TabStop = False
        '
        'PictureBoxField1426
        '
        Me.PictureBoxField1426.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1426.Location = New System.Drawing.Point(470, 150)
        Me.PictureBoxField1426.Name = "PictureBoxField1426"
        Me.PictureBoxField1426.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1426.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1426.TabIndex = 3266
        Me.PictureBoxField1426.TabStop = False
        '
        'PictureBoxField1427
        '
        Me.PictureBoxField1427.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1427.Location = New System.Drawing.Point(470, 160)
        Me.PictureBoxField1427.Name = "PictureBoxField1427"
        Me.PictureBoxField1427.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1427.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1427.TabIndex = 3267
        Me.PictureBoxField1427.TabStop = False
        '
        'PictureBoxField1428
        '
        Me.PictureBoxField1428.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1428.Location = New System.Drawing.Point(470, 170)
        Me.PictureBoxField1428.Name = "PictureBoxField1428"
        Me.PictureBoxField1428.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1428.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1428.TabIndex = 3268
        Me.PictureBoxField1428.TabStop = False
        '
        'PictureBoxField1429
        '
        Me.PictureBoxField1429.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1429.Location = New System.Drawing.Point(470, 180)
        Me.PictureBoxField1429.Name = "PictureBoxField1429"
        Me.PictureBoxField1429.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1429.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1429.TabIndex = 3269
        Me.PictureBoxField1429.TabStop = False
        '
        'PictureBoxField1430
        '
        Me.PictureBoxField1430.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1430.Location = New System.Drawing.Point(470, 190)
        Me.PictureBoxField1430.Name = "PictureBoxField1430"
        Me.PictureBoxField1430.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1430.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1430.TabIndex = 3270
        Me.PictureBoxField1430.TabStop = False
        '
        'PictureBoxField1431
        '
        Me.PictureBoxField1431.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1431.Location = New System.Drawing.Point(470, 200)
        Me.PictureBoxField1431.Name = "PictureBoxField1431"
        Me.PictureBoxField1431.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1431.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1431.TabIndex = 3271
        Me.PictureBoxField1431.TabStop = False
        '
        'PictureBoxField1432
        '
        Me.PictureBoxField1432.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1432.Location = New System.Drawing.Point(470, 210)
        Me.PictureBoxField1432.Name = "PictureBoxField1432"
        Me.PictureBoxField1432.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1432.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1432.TabIndex = 3272
        Me.PictureBoxField1432.TabStop = False
        '
        'PictureBoxField1433
        '
        Me.PictureBoxField1433.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1433.Location = New System.Drawing.Point(470, 220)
        Me.PictureBoxField1433.Name = "PictureBoxField1433"
        Me.PictureBoxField1433.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1433.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1433.TabIndex = 3273
        Me.PictureBoxField1433.TabStop = False
        '
        'PictureBoxField1434
        '
        Me.PictureBoxField1434.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1434.Location = New System.Drawing.Point(470, 230)
        Me.PictureBoxField1434.Name = "PictureBoxField1434"
        Me.PictureBoxField1434.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1434.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1434.TabIndex = 3274
        Me.PictureBoxField1434.TabStop = False
        '
        'PictureBoxField1435
        '
        Me.PictureBoxField1435.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1435.Location = New System.Drawing.Point(470, 240)
        Me.PictureBoxField1435.Name = "PictureBoxField1435"
        Me.PictureBoxField1435.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1435.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1435.TabIndex = 3275
        Me.PictureBoxField1435.TabStop = False
        '
        'PictureBoxField1436
        '
        Me.PictureBoxField1436.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1436.Location = New System.Drawing.Point(470, 250)
        Me.PictureBoxField1436.Name = "PictureBoxField1436"
        Me.PictureBoxField1436.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1436.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1436.TabIndex = 3276
        Me.PictureBoxField1436.TabStop = False
        '
        'PictureBoxField1437
        '
        Me.PictureBoxField1437.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1437.Location = New System.Drawing.Point(470, 260)
        Me.PictureBoxField1437.Name = "PictureBoxField1437"
        Me.PictureBoxField1437.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1437.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1437.TabIndex = 3277
        Me.PictureBoxField1437.TabStop = False
        '
        'PictureBoxField1438
        '
        Me.PictureBoxField1438.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1438.Location = New System.Drawing.Point(470, 270)
        Me.PictureBoxField1438.Name = "PictureBoxField1438"
        Me.PictureBoxField1438.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1438.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1438.TabIndex = 3278
        Me.PictureBoxField1438.TabStop = False
        '
        'PictureBoxField1439
        '
        Me.PictureBoxField1439.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1439.Location = New System.Drawing.Point(470, 280)
        Me.PictureBoxField1439.Name = "PictureBoxField1439"
        Me.PictureBoxField1439.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1439.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1439.TabIndex = 3279
        Me.PictureBoxField1439.TabStop = False
        '
        'PictureBoxField1440
        '
        Me.PictureBoxField1440.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1440.Location = New System.Drawing.Point(470, 290)
        Me.PictureBoxField1440.Name = "PictureBoxField1440"
        Me.PictureBoxField1440.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1440.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1440.TabIndex = 3280
        Me.PictureBoxField1440.TabStop = False
        '
        'PictureBoxField1441
        '
        Me.PictureBoxField1441.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1441.Location = New System.Drawing.Point(480, 0)
        Me.PictureBoxField1441.Name = "PictureBoxField1441"
        Me.PictureBoxField1441.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1441.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1441.TabIndex = 3281
        Me.PictureBoxField1441.TabStop = False
        '
        'PictureBoxField1442
        '
        Me.PictureBoxField1442.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1442.Location = New System.Drawing.Point(480, 10)
        Me.PictureBoxField1442.Name = "PictureBoxField1442"
        Me.PictureBoxField1442.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1442.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1442.TabIndex = 3282
        Me.PictureBoxField1442.TabStop = False
        '
        'PictureBoxField1443
        '
        Me.PictureBoxField1443.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1443.Location = New System.Drawing.Point(480, 20)
        Me.PictureBoxField1443.Name = "PictureBoxField1443"
        Me.PictureBoxField1443.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1443.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1443.TabIndex = 3283
        Me.PictureBoxField1443.TabStop = False
        '
        'PictureBoxField1444
        '
        Me.PictureBoxField1444.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1444.Location = New System.Drawing.Point(480, 30)
        Me.PictureBoxField1444.Name = "PictureBoxField1444"
        Me.PictureBoxField1444.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1444.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1444.TabIndex = 3284
        Me.PictureBoxField1444.TabStop = False
        '
        'PictureBoxField1445
        '
        Me.PictureBoxField1445.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1445.Location = New System.Drawing.Point(480, 40)
        Me.PictureBoxField1445.Name = "PictureBoxField1445"
        Me.PictureBoxField1445.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1445.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1445.TabIndex = 3285
        Me.PictureBoxField1445.TabStop = False
        '
        'PictureBoxField1446
        '
        Me.PictureBoxField1446.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1446.Location = New System.Drawing.Point(480, 50)
        Me.PictureBoxField1446.Name = "PictureBoxField1446"
        Me.PictureBoxField1446.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1446.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1446.TabIndex = 3286
        Me.PictureBoxField1446.TabStop = False
        '
        'PictureBoxField1447
        '
        Me.PictureBoxField1447.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1447.Location = New System.Drawing.Point(480, 60)
        Me.PictureBoxField1447.Name = "PictureBoxField1447"
        Me.PictureBoxField1447.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1447.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1447.TabIndex = 3287
        Me.PictureBoxField1447.TabStop = False
        '
        'PictureBoxField1448
        '
        Me.PictureBoxField1448.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1448.Location = New System.Drawing.Point(480, 70)
        Me.PictureBoxField1448.Name = "PictureBoxField1448"
        Me.PictureBoxField1448.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1448.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1448.TabIndex = 3288
        Me.PictureBoxField1448.TabStop = False
        '
        'PictureBoxField1449
        '
        Me.PictureBoxField1449.Cursor = System.Windows.Forms.Cursors.Cross

    End Sub

End Class
