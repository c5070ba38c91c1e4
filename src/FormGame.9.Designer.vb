Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        'PictureBoxField288
        '
        Me.PictureBoxField288.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField288.TabIndex = 2128
        Me.PictureBoxField288.TabStop = False
        '
        'PictureBoxField289
        '
        Me.PictureBoxField289.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField289.Location = New System.Drawing.Point(90, 180)
        Me.PictureBoxField289.Name = "PictureBoxField289"
        Me.PictureBoxField289.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField289.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField289.TabIndex = 2129
        Me.PictureBoxField289.TabStop = False
        '
        'PictureBoxField290
        '
        Me.PictureBoxField290.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField290.Location = New System.Drawing.Point(90, 190)
        Me.PictureBoxField290.Name = "PictureBoxField290"
        Me.PictureBoxField290.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField290.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField290.TabIndex = 2130
        Me.PictureBoxField290.TabStop = False
        '
        'PictureBoxField291
        '
        Me.PictureBoxField291.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField291.Location = New System.Drawing.Point(90, 200)
        Me.PictureBoxField291.Name = "PictureBoxField291"
        Me.PictureBoxField291.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField291.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField291.TabIndex = 2131
        Me.PictureBoxField291.TabStop = False
        '
        'PictureBoxField292
        '
        Me.PictureBoxField292.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField292.Location = New System.Drawing.Point(90, 210)
        Me.PictureBoxField292.Name = "PictureBoxField292"
        Me.PictureBoxField292.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField292.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField292.TabIndex = 2132
        Me.PictureBoxField292.TabStop = False
        '
        'PictureBoxField293
        '
        Me.PictureBoxField293.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField293.Location = New System.Drawing.Point(90, 220)
        Me.PictureBoxField293.Name = "PictureBoxField293"
        Me.PictureBoxField293.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField293.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField293.TabIndex = 2133
        Me.PictureBoxField293.TabStop = False
        '
        'PictureBoxField294
        '
        Me.PictureBoxField294.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField294.Location = New System.Drawing.Point(90, 230)
        Me.PictureBoxField294.Name = "PictureBoxField294"
        Me.PictureBoxField294.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField294.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField294.TabIndex = 2134
        Me.PictureBoxField294.TabStop = False
        '
        'PictureBoxField295
        '
        Me.PictureBoxField295.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField295.Location = New System.Drawing.Point(90, 240)
        Me.PictureBoxField295.Name = "PictureBoxField295"
        Me.PictureBoxField295.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField295.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField295.TabIndex = 2135
        Me.PictureBoxField295.TabStop = False
        '
        'PictureBoxField296
        '
        Me.PictureBoxField296.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField296.Location = New System.Drawing.Point(90, 250)
        Me.PictureBoxField296.Name = "PictureBoxField296"
        Me.PictureBoxField296.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField296.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField296.TabIndex = 2136
        Me.PictureBoxField296.TabStop = False
        '
        'PictureBoxField297
        '
        Me.PictureBoxField297.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField297.Location = New System.Drawing.Point(90, 260)
        Me.PictureBoxField297.Name = "PictureBoxField297"
        Me.PictureBoxField297.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField297.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField297.TabIndex = 2137
        Me.PictureBoxField297.TabStop = False
        '
        'PictureBoxField298
        '
        Me.PictureBoxField298.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField298.Location = New System.Drawing.Point(90, 270)
        Me.PictureBoxField298.Name = "PictureBoxField298"
        Me.PictureBoxField298.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField298.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField298.TabIndex = 2138
        Me.PictureBoxField298.TabStop = False
        '
        'PictureBoxField299
        '
        Me.PictureBoxField299.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField299.Location = New System.Drawing.Point(90, 280)
        Me.PictureBoxField299.Name = "PictureBoxField299"
        Me.PictureBoxField299.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField299.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField299.TabIndex = 2139
        Me.PictureBoxField299.TabStop = False
        '
        'PictureBoxField300
        '
        Me.PictureBoxField300.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField300.Location = New System.Drawing.Point(90, 290)
        Me.PictureBoxField300.Name = "PictureBoxField300"
        Me.PictureBoxField300.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField300.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField300.TabIndex = 2140
        Me.PictureBoxField300.TabStop = False
        '
        'PictureBoxField301
        '
        Me.PictureBoxField301.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField301.Location = New System.Drawing.Point(100, 0)
        Me.PictureBoxField301.Name = "PictureBoxField301"
        Me.PictureBoxField301.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField301.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField301.TabIndex = 2141
        Me.PictureBoxField301.TabStop = False
        '
        'PictureBoxField302
        '
        Me.PictureBoxField302.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField302.Location = New System.Drawing.Point(100, 10)
        Me.PictureBoxField302.Name = "PictureBoxField302"
        Me.PictureBoxField302.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField302.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField302.TabIndex = 2142
        Me.PictureBoxField302.TabStop = False
        '
        'PictureBoxField303
        '
        Me.PictureBoxField303.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField303.Location = New System.Drawing.Point(100, 20)
        Me.PictureBoxField303.Name = "PictureBoxField303"
        Me.PictureBoxField303.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField303.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField303.TabIndex = 2143
        Me.PictureBoxField303.TabStop = False
        '
        'PictureBoxField304
        '
        Me.PictureBoxField304.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField304.Location = New System.Drawing.Point(100, 30)
        Me.PictureBoxField304.Name = "PictureBoxField304"
        Me.PictureBoxField304.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField304.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField304.TabIndex = 2144
        Me.PictureBoxField304.TabStop = False
        '
        'PictureBoxField305
        '
        Me.PictureBoxField305.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField305.Location = New System.Drawing.Point(100, 40)
        Me.PictureBoxField305.Name = "PictureBoxField305"
        Me.PictureBoxField305.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField305.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField305.TabIndex = 2145
        Me.PictureBoxField305.TabStop = False
        '
        'PictureBoxField306
        '
        Me.PictureBoxField306.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField306.Location = New System.Drawing.Point(100, 50)
        Me.PictureBoxField306.Name = "PictureBoxField306"
        Me.PictureBoxField306.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField306.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField306.TabIndex = 2146
        Me.PictureBoxField306.TabStop = False
        '
        'PictureBoxField307
        '
        Me.PictureBoxField307.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField307.Location = New System.Drawing.Point(100, 60)
        Me.PictureBoxField307.Name = "PictureBoxField307"
        Me.PictureBoxField307.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField307.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField307.TabIndex = 2147
        Me.PictureBoxField307.TabStop = False
        '
        'PictureBoxField308
        '
        Me.PictureBoxField308.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField308.Location = New System.Drawing.Point(100, 70)
        Me.PictureBoxField308.Name = "PictureBoxField308"
        Me.PictureBoxField308.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField308.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField308.TabIndex = 2148
        Me.PictureBoxField308.TabStop = False
        '
        'PictureBoxField309
        '
        Me.PictureBoxField309.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField309.Location = New System.Drawing.Point(100, 80)
        Me.PictureBoxField309.Name = "PictureBoxField309"
        Me.PictureBoxField309.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField309.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField309.TabIndex = 2149
        Me.PictureBoxField309.TabStop = False
        '
        'PictureBoxField310
        '
        Me.PictureBoxField310.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField310.Location = New System.Drawing.Point(100, 90)
        Me.PictureBoxField310.Name = "PictureBoxField310"
        Me.PictureBoxField310.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField310.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField310.TabIndex = 2150
        Me.PictureBoxField310.TabStop = False
        '
        'PictureBoxField311
        '
        Me.PictureBoxField311.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField311.Location = New System.Drawing.Point(100, 100)
        Me.PictureBoxField311.Name = "PictureBoxField311"
        Me.PictureBoxField311.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField311.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField311.TabIndex = 2151
        Me.PictureBoxField311.TabStop = False
        '
        'PictureBoxField312
        '
        Me.PictureBoxField312.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField312.Location = New System.Drawing.Point(100, 110)
        Me.PictureBoxField312.Name = "PictureBoxField312"
        Me.PictureBoxField312.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField312.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField312.TabIndex = 2152
        Me.PictureBoxField312.TabStop = False
        '
        'PictureBoxField313
        '
        Me.PictureBoxField313.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField313.Location = New System.Drawing.Point(100, 120)
        Me.PictureBoxField313.Name = "PictureBoxField313"
        Me.PictureBoxField313.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField313.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField313.TabIndex = 2153
        Me.PictureBoxField313.TabStop = False
        '
        'PictureBoxField314
        '
        Me.PictureBoxField314.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField314.Location = New System.Drawing.Point(100, 130)
        Me.PictureBoxField314.Name = "PictureBoxField314"
        Me.PictureBoxField314.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField314.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField314.TabIndex = 2154
        Me.PictureBoxField314.TabStop = False
        '
        'PictureBoxField315
        '
        Me.PictureBoxField315.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField315.Location = New System.Drawing.Point(100, 140)
        Me.PictureBoxField315.Name = "PictureBoxField315"
        Me.PictureBoxField315.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField315.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField315.TabIndex = 2155
        Me.PictureBoxField315.TabStop = False
        '
        'PictureBoxField316
        '
        Me.PictureBoxField316.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField316.Location = New System.Drawing.Point(100, 150)
        Me.PictureBoxField316.Name = "PictureBoxField316"
        Me.PictureBoxField316.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField316.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField316.TabIndex = 2156
        Me.PictureBoxField316.TabStop = False
        '
        'PictureBoxField317
        '
        Me.PictureBoxField317.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField317.Location = New System.Drawing.Point(100, 160)
        Me.PictureBoxField317.Name = "PictureBoxField317"
        Me.PictureBoxField317.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField317.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField317.TabIndex = 2157
        Me.PictureBoxField317.TabStop = False
        '
        'PictureBoxField318
        '
        Me.PictureBoxField318.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField318.Location = New System.Drawing.Point(100, 170)
        Me.PictureBoxField318.Name = "PictureBoxField318"
        Me.PictureBoxField318.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField318.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField318.TabIndex = 2158
        Me.PictureBoxField318.TabStop = False
        '
        'PictureBoxField319
        '
        Me.PictureBoxField319.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField319.Location = New System.Drawing.Point(100, 180)
        Me.PictureBoxField319.Name = "PictureBoxField319"
        Me.PictureBoxField319.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField319.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField319.TabIndex = 2159
        Me.PictureBoxField319.TabStop = False
        '
        'PictureBoxField320
        '
        Me.PictureBoxField320.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField320.Location = New System.Drawing.Point(100, 190)
        Me.PictureBoxField320.Name = "PictureBoxField320"
        Me.PictureBoxField320.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField320.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField320.TabIndex = 2160
        Me.PictureBoxField320.TabStop = False
        '
        'PictureBoxField321
        '
        Me.PictureBoxField321.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField321.Location = New System.Drawing.Point(100, 200)
        Me.PictureBoxField321.Name = "PictureBoxField321"
        Me.PictureBoxField321.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField321.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField321.TabIndex = 2161
        Me.PictureBoxField321.TabStop = False
        '
        'PictureBoxField322
        '
        Me.PictureBoxField322.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField322.Location = New System.Drawing.Point(100, 210)
        Me.PictureBoxField322.Name = "PictureBoxField322"
        Me.PictureBoxField322.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField322.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField322.TabIndex = 2162
        Me.PictureBoxField322.TabStop = False
        '
        'PictureBoxField323
        '
        Me.PictureBoxField323.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField323.Location = New System.Drawing.Point(100, 220)
        Me.PictureBoxField323.Name = "PictureBoxField323"
        Me.PictureBoxField323.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField323.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField323.TabIndex = 2163
        Me.PictureBoxField323.TabStop = False
        '
        'PictureBoxField324
        '
        Me.PictureBoxField324.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField324.Location = New System.Drawing.Point(100, 230)
        Me.PictureBoxField324.Name = "PictureBoxField324"
        Me.PictureBoxField324.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField324.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField324.TabIndex = 2164
        Me.PictureBoxField324.TabStop = False
        '
        'PictureBoxField325
        '
        Me.PictureBoxField325.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField325.Location = New System.Drawing.Point(100, 240)
        Me.PictureBoxField325.Name = "PictureBoxField325"
        Me.PictureBoxField325.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField325.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField325.TabIndex = 2165
        Me.PictureBoxField325.TabStop = False
        '
        'PictureBoxField326
        '
        Me.PictureBoxField326.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField326.Location = New System.Drawing.Point(100, 250)
        Me.PictureBoxField326.Name = "PictureBoxField326"
        Me.PictureBoxField326.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField326.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField326.TabIndex = 2166
        Me.PictureBoxField326.TabStop = False
        '
        'PictureBoxField327
        '
        Me.PictureBoxField327.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField327.Location = New System.Drawing.Point(100, 260)
        Me.PictureBoxField327.Name = "PictureBoxField327"
        Me.PictureBoxField327.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField327.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField327.TabIndex = 2167
        Me.PictureBoxField327.TabStop = False
        '
        'PictureBoxField328
        '
        Me.PictureBoxField328.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField328.Location = New System.Drawing.Point(100, 270)
        Me.PictureBoxField328.Name = "PictureBoxField328"
        Me.PictureBoxField328.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField328.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField328.TabIndex = 2168
        Me.PictureBoxField328.TabStop = False
        '
        'PictureBoxField329
        '
        Me.PictureBoxField329.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField329.Location = New System.Drawing.Point(100, 280)
        Me.PictureBoxField329.Name = "PictureBoxField329"
        Me.PictureBoxField329.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField329.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField329.TabIndex = 2169
        Me.PictureBoxField329.TabStop = False
        '
        'PictureBoxField330
        '
        Me.PictureBoxField330.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField330.Location = New System.Drawing.Point(100, 290)
        Me.PictureBoxField330.Name = "PictureBoxField330"
        Me.PictureBoxField330.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField330.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField330.TabIndex = 2170
        Me.PictureBoxField330.TabStop = False
        '
        'PictureBoxField331
        '
        Me.PictureBoxField331.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField331.Location = New System.Drawing.Point(110, 0)
        Me.PictureBoxField331.Name = "PictureBoxField331"
        Me.PictureBoxField331.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField331.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField331.TabIndex = 2171
        Me.PictureBoxField331.TabStop = False
        '
        'PictureBoxField332
        '
        Me.PictureBoxField332.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField332.Location = New System.Drawing.Point(110, 10)
        Me.PictureBoxField332.Name = "PictureBoxField332"
        Me.PictureBoxField332.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField332.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField332.TabIndex = 2172
        Me.PictureBoxField332.TabStop = False
        '
        'PictureBoxField333
        '
        Me.PictureBoxField333.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField333.Location = New System.Drawing.Point(110, 20)
        Me.PictureBoxField333.Name = "PictureBoxField333"
        Me.PictureBoxField333.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField333.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField333.TabIndex = 2173
        Me.PictureBoxField333.TabStop = False
        '
        'PictureBoxField334
        '
        Me.PictureBoxField334.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField334.Location = New System.Drawing.Point(110, 30)
        Me.PictureBoxField334.Name = "PictureBoxField334"
        Me.PictureBoxField334.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField334.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField334.TabIndex = 2174
        Me.PictureBoxField334.TabStop = False
        '
        'PictureBoxField335
        '
        Me.PictureBoxField335.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField335.Location = New System.Drawing.Point(110, 40)
        Me.PictureBoxField335.Name = "PictureBoxField335"
        Me.PictureBoxField335.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField335.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField335.TabIndex = 2175
        Me.PictureBoxField335.TabStop = False
        '
        'PictureBoxField336
        '
        Me.PictureBoxField336.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField336.Location = New System.Drawing.Point(110, 50)
        Me.PictureBoxField336.Name = "PictureBoxField336"
        Me.PictureBoxField336.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField336.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField336.TabIndex = 2176
        Me.PictureBoxField336.TabStop = False
        '
        'PictureBoxField337
        '
        Me.PictureBoxField337.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField337.Location = New System.Drawing.Point(110, 60)
        Me.PictureBoxField337.Name = "PictureBoxField337"
        Me.PictureBoxField337.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField337.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField337.TabIndex = 2177
        Me.PictureBoxField337.TabStop = False
        '
        'PictureBoxField338
        '
        Me.PictureBoxField338.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField338.Location = New System.Drawing.Point(110, 70)
        Me.PictureBoxField338.Name = "PictureBoxField338"
        Me.PictureBoxField338.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField338.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField338.TabIndex = 2178
        Me.PictureBoxField338.TabStop = False
        '
        'PictureBoxField339
        '
        Me.PictureBoxField339.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField339.Location = New System.Drawing.Point(110, 80)
        Me.PictureBoxField339.Name = "PictureBoxField339"
        Me.PictureBoxField339.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField339.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField339.TabIndex = 2179
        Me.PictureBoxField339.TabStop = False
        '
        'PictureBoxField340
        '
        Me.PictureBoxField340.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField340.Location = New System.Drawing.Point(110, 90)
        Me.PictureBoxField340.Name = "PictureBoxField340"
        Me.PictureBoxField340.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField340.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField340.TabIndex = 2180
        Me.PictureBoxField340.TabStop = False
        '
        'PictureBoxField341
        '
        Me.PictureBoxField341.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField341.Location = New System.Drawing.Point(110, 100)
        Me.PictureBoxField341.Name = "PictureBoxField341"
        Me.PictureBoxField341.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField341.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField341.TabIndex = 2181
        Me.PictureBoxField341.TabStop = False
        '
        'PictureBoxField342
        '
        Me.PictureBoxField342.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField342.Location = New System.Drawing.Point(110, 110)
        Me.PictureBoxField342.Name = "PictureBoxField342"
        Me.PictureBoxField342.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField342.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField342.TabIndex = 2182
        Me.PictureBoxField342.TabStop = False
        '
        'PictureBoxField343
        '
        Me.PictureBoxField343.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField343.Location = New System.Drawing.Point(110, 120)
        Me.PictureBoxField343.Name = "PictureBoxField343"
        Me.PictureBoxField343.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField343.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField343.TabIndex = 2183
        Me.PictureBoxField343.TabStop = False
        '
        'PictureBoxField344
        '
        Me.PictureBoxField344.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField344.Location = New System.Drawing.Point(110, 130)
        Me.PictureBoxField344.Name = "PictureBoxField344"
        Me.PictureBoxField344.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField344.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField344.TabIndex = 2184
        Me.PictureBoxField344.TabStop = False
        '
        'PictureBoxField345
        '
        Me.PictureBoxField345.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField345.Location = New System.Drawing.Point(110, 140)
        Me.PictureBoxField345.Name = "PictureBoxField345"
        Me.PictureBoxField345.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField345.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField345.TabIndex = 2185
        Me.PictureBoxField345.TabStop = False
        '
        'PictureBoxField346
        '
        Me.PictureBoxField346.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField346.Location = New System.Drawing.Point(110, 150)
        Me.PictureBoxField346.Name = "PictureBoxField346"
        Me.PictureBoxField346.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField346.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField346.TabIndex = 2186
        Me.PictureBoxField346.TabStop = False
        '
        'PictureBoxField347
        '
        Me.PictureBoxField347.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField347.Location = New System.Drawing.Point(110, 160)
        Me.PictureBoxField347.Name = "PictureBoxField347"
        Me.PictureBoxField347.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField347.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField347.TabIndex = 2187
        Me.PictureBoxField347.TabStop = False
        '
        'PictureBoxField348
        '
        Me.PictureBoxField348.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField348.Location = New System.Drawing.Point(110, 170)
        Me.PictureBoxField348.Name = "PictureBoxField348"
        Me.PictureBoxField348.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField348.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField348.TabIndex = 2188
        Me.PictureBoxField348.TabStop = False
        '
        'PictureBoxField349
        '
        Me.PictureBoxField349.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField349.Location = New System.Drawing.Point(110, 180)
        Me.PictureBoxField349.Name = "PictureBoxField349"
        Me.PictureBoxField349.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField349.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField349.TabIndex = 2189
        Me.PictureBoxField349.TabStop = False
        '
        'PictureBoxField350
        '
        Me.PictureBoxField350.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField350.Location = New System.Drawing.Point(110, 190)
        Me.PictureBoxField350.Name = "PictureBoxField350"
        Me.PictureBoxField350.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField350.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField350.TabIndex = 2190
        Me.PictureBoxField350.TabStop = False
        '
        'PictureBoxField351
        '
        Me.PictureBoxField351.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField351.Location = New System.Drawing.Point(110, 200)
        Me.PictureBoxField351.Name = "PictureBoxField351"
        Me.PictureBoxField351.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField351.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField351.TabIndex = 2191
        Me.PictureBoxField351.TabStop = False
        '
        'PictureBoxField352
        '
        Me.PictureBoxField352.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField352.Location = New System.Drawing.Point(110, 210)
        Me.PictureBoxField352.Name = "PictureBoxField352"
        Me.PictureBoxField352.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField352.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField352.TabIndex = 2192
        Me.PictureBoxField352.TabStop = False
        '
        'PictureBoxField353
        '
        Me.PictureBoxField353.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField353.Location = New System.Drawing.Point(110, 220)
        Me.PictureBoxField353.Name = "PictureBoxField353"
        Me.PictureBoxField353.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField353.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField353.TabIndex = 2193
        Me.PictureBoxField353.TabStop = False
        '
        'PictureBoxField354
        '
        Me.PictureBoxField354.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField354.Location = New System.Drawing.Point(110, 230)
        Me.PictureBoxField354.Name = "PictureBoxField354"
        Me.PictureBoxField354.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField354.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField354.TabIndex = 2194
        Me.PictureBoxField354.TabStop = False
        '
        'PictureBoxField355
        '
        Me.PictureBoxField355.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField355.Location = New System.Drawing.Point(110, 240)
        Me.PictureBoxField355.Name = "PictureBoxField355"
        Me.PictureBoxField355.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField355.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField355.TabIndex = 2195
        Me.PictureBoxField355.TabStop = False
        '
        'PictureBoxField356
        '
        Me.PictureBoxField356.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField356.Location = New System.Drawing.Point(110, 250)
        Me.PictureBoxField356.Name = "PictureBoxField356"
        Me.PictureBoxField356.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField356.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField356.TabIndex = 2196
        Me.PictureBoxField356.TabStop = False
        '
        'PictureBoxField357
        '
        Me.PictureBoxField357.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField357.Location = New System.Drawing.Point(110, 260)
        Me.PictureBoxField357.Name = "PictureBoxField357"
        Me.PictureBoxField357.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField357.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField357.TabIndex = 2197
        Me.PictureBoxField357.TabStop = False
        '
        'PictureBoxField358
        '
        Me.PictureBoxField358.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField358.Location = New System.Drawing.Point(110, 270)
        Me.PictureBoxField358.Name = "PictureBoxField358"
        Me.PictureBoxField358.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField358.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField358.TabIndex = 2198
        Me.PictureBoxField358.TabStop = False
        '
        'PictureBoxField359
        '
        Me.PictureBoxField359.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField359.Location = New System.Drawing.Point(110, 280)
        Me.PictureBoxField359.Name = "PictureBoxField359"
        Me.PictureBoxField359.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField359.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField359.TabIndex = 2199
        Me.PictureBoxField359.TabStop = False
        '
        'PictureBoxField360
        '
        Me.PictureBoxField360.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField360.Location = New System.Drawing.Point(110, 290)
        Me.PictureBoxField360.Name = "PictureBoxField360"
        Me.PictureBoxField360.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField360.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField360.TabIndex = 2200
        Me.PictureBoxField360.TabStop = False
        '
        'PictureBoxField361
        '
        Me.PictureBoxField361.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField361.Location = New System.Drawing.Point(120, 0)
        Me.PictureBoxField361.Name = "PictureBoxField361"
        Me.PictureBoxField361.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField361.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField361.TabIndex = 2201
        Me.PictureBoxField361.TabStop = False
        '
        'PictureBoxField362
        '
        Me.PictureBoxField362.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField362.Location = New System.Drawing.Point(120, 10)
        Me.PictureBoxField362.Name = "PictureBoxField362"
        Me.PictureBoxField362.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField362.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField362.TabIndex = 2202
        Me.PictureBoxField362.TabStop = False
        '
        'PictureBoxField363
        '
        Me.PictureBoxField363.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField363.Location = New System.Drawing.Point(120, 20)
        Me.PictureBoxField363.Name = "PictureBoxField363"
        Me.PictureBoxField363.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField363.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField363.TabIndex = 2203
        Me.PictureBoxField363.TabStop = False
        '
        'PictureBoxField364
        '
        Me.PictureBoxField364.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField364.Location = New System.Drawing.Point(120, 30)
        Me.PictureBoxField364.Name = "PictureBoxField364"
        Me.PictureBoxField364.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField364.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField364.TabIndex = 2204
        Me.PictureBoxField364.TabStop = False
        '
        'PictureBoxField365
        '
        Me.PictureBoxField365.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField365.Location = New System.Drawing.Point(120, 40)
        Me.PictureBoxField365.Name = "PictureBoxField365"
        Me.PictureBoxField365.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField365.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField365.TabIndex = 2205
        Me.PictureBoxField365.TabStop = False
        '
        'PictureBoxField366
        '
        Me.PictureBoxField366.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField366.Location = New System.Drawing.Point(120, 50)
        Me.PictureBoxField366.Name = "PictureBoxField366"
        Me.PictureBoxField366.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField366.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField366.TabIndex = 2206
        Me.PictureBoxField366.TabStop = False
        '
        'PictureBoxField367
        '
        Me.PictureBoxField367.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField367.Location = New System.Drawing.Point(120, 60)
        Me.PictureBoxField367.Name = "PictureBoxField367"
        Me.PictureBoxField367.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField367.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField367.TabIndex = 2207
        Me.PictureBoxField367.TabStop = False
        '
        'PictureBoxField368
        '
        Me.PictureBoxField368.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField368.Location = New System.Drawing.Point(120, 70)
        Me.PictureBoxField368.Name = "PictureBoxField368"
        Me.PictureBoxField368.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField368.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField368.TabIndex = 2208
        Me.PictureBoxField368.TabStop = False
        '
        'PictureBoxField369
        '
        Me.PictureBoxField369.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField369.Location = New System.Drawing.Point(120, 80)
        Me.PictureBoxField369.Name = "PictureBoxField369"
        Me.PictureBoxField369.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField369.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField369.TabIndex = 2209
        Me.PictureBoxField369.TabStop = False
        '
        'PictureBoxField370
        '
        Me.PictureBoxField370.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField370.Location = New System.Drawing.Point(120, 90)
        Me.PictureBoxField370.Name = "PictureBoxField370"
        Me.PictureBoxField370.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField370.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField370.TabIndex = 2210
        Me.PictureBoxField370.TabStop = False
        '
        'PictureBoxField371
        '
        Me.PictureBoxField371.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField371.Location = New System.Drawing.Point(120, 100)
        Me.PictureBoxField371.Name = "PictureBoxField371"
        Me.PictureBoxField371.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField371.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField371.TabIndex = 2211
        Me.PictureBoxField371.TabStop = False
        '
        'PictureBoxField372
        '
        Me.PictureBoxField372.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField372.Location = New System.Drawing.Point(120, 110)
        Me.PictureBoxField372.Name = "PictureBoxField372"
        Me.PictureBoxField372.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField372.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField372.TabIndex = 2212
        Me.PictureBoxField372.TabStop = False
        '
        'PictureBoxField373
        '
        Me.PictureBoxField373.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField373.Location = New System.Drawing.Point(120, 120)
        Me.PictureBoxField373.Name = "PictureBoxField373"
        Me.PictureBoxField373.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField373.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField373.TabIndex = 2213
        Me.PictureBoxField373.TabStop = False
        '
        'PictureBoxField374
        '
        Me.PictureBoxField374.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField374.Location = New System.Drawing.Point(120, 130)
        Me.PictureBoxField374.Name = "PictureBoxField374"
        Me.PictureBoxField374.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField374.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField374.TabIndex = 2214
        Me.PictureBoxField374.TabStop = False
        '
        'PictureBoxField375
        '
        Me.PictureBoxField375.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField375.Location = New System.Drawing.Point(120, 140)
        Me.PictureBoxField375.Name = "PictureBoxField375"
        Me.PictureBoxField375.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField375.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField375.TabIndex = 2215
        Me.PictureBoxField375.TabStop = False
        '
        'PictureBoxField376
        '
        Me.PictureBoxField376.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField376.Location = New System.Drawing.Point(120, 150)
        Me.PictureBoxField376.Name = "PictureBoxField376"
        Me.PictureBoxField376.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField376.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField376.TabIndex = 2216
        Me.PictureBoxField376.TabStop = False
        '
        'PictureBoxField377
        '
        Me.PictureBoxField377.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField377.Location = New System.Drawing.Point(120, 160)
        Me.PictureBoxField377.Name = "PictureBoxField377"
        Me.PictureBoxField377.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField377.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField377.TabIndex = 2217
        Me.PictureBoxField377.TabStop = False
        '
        'PictureBoxField378
        '
        Me.PictureBoxField378.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField378.Location = New System.Drawing.Point(120, 170)
        Me.PictureBoxField378.Name = "PictureBoxField378"
        Me.PictureBoxField378.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField378.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField378.TabIndex = 2218
        Me.PictureBoxField378.TabStop = False
        '
        'PictureBoxField379
        '
        Me.PictureBoxField379.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField379.Location = New System.Drawing.Point(120, 180)
        Me.PictureBoxField379.Name = "PictureBoxField379"
        Me.PictureBoxField379.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField379.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField379.TabIndex = 2219
        Me.PictureBoxField379.TabStop = False
        '
        'PictureBoxField380
        '
        Me.PictureBoxField380.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField380.Location = New System.Drawing.Point(120, 190)
        Me.PictureBoxField380.Name = "PictureBoxField380"
        Me.PictureBoxField380.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField380.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField380.TabIndex = 2220
        Me.PictureBoxField380.TabStop = False
        '
        'PictureBoxField381
        '
        Me.PictureBoxField381.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField381.Location = New System.Drawing.Point(120, 200)
        Me.PictureBoxField381.Name = "PictureBoxField381"
        Me.PictureBoxField381.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField381.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField381.TabIndex = 2221
        Me.PictureBoxField381.TabStop = False
        '
        'PictureBoxField382
        '
        Me.PictureBoxField382.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField382.Location = New System.Drawing.Point(120, 210)
        Me.PictureBoxField382.Name = "PictureBoxField382"
        Me.PictureBoxField382.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField382.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField382.TabIndex = 2222
        Me.PictureBoxField382.TabStop = False
        '
        'PictureBoxField383
        '
        Me.PictureBoxField383.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField383.Location = New System.Drawing.Point(120, 220)
        Me.PictureBoxField383.Name = "PictureBoxField383"
        Me.PictureBoxField383.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField383.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField383.TabIndex = 2223
        Me.PictureBoxField383.TabStop = False
        '
        'PictureBoxField384
        '
        Me.PictureBoxField384.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField384.Location = New System.Drawing.Point(120, 230)
        Me.PictureBoxField384.Name = "PictureBoxField384"
        Me.PictureBoxField384.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField384.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField384.TabIndex = 2224
        Me.PictureBoxField384.TabStop = False
        '
        'PictureBoxField385
        '
        Me.PictureBoxField385.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField385.Location = New System.Drawing.Point(120, 240)
        Me.PictureBoxField385.Name = "PictureBoxField385"
        Me.PictureBoxField385.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField385.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField385.TabIndex = 2225
        Me.PictureBoxField385.TabStop = False
        '
        'PictureBoxField386
        '
        Me.PictureBoxField386.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField386.Location = New System.Drawing.Point(120, 250)
        Me.PictureBoxField386.Name = "PictureBoxField386"
        Me.PictureBoxField386.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField386.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField386.TabIndex = 2226
        Me.PictureBoxField386.TabStop = False
        '
        'PictureBoxField387
        '
        Me.PictureBoxField387.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField387.Location = New System.Drawing.Point(120, 260)
        Me.PictureBoxField387.Name = "PictureBoxField387"
        Me.PictureBoxField387.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField387.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField387.TabIndex = 2227
        Me.PictureBoxField387.TabStop = False
        '
        'PictureBoxField388
        '
        Me.PictureBoxField388.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField388.Location = New System.Drawing.Point(120, 270)
        Me.PictureBoxField388.Name = "PictureBoxField388"
        Me.PictureBoxField388.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField388.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField388.TabIndex = 2228
        Me.PictureBoxField388.TabStop = False
        '
        'PictureBoxField389
        '
        Me.PictureBoxField389.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField389.Location = New System.Drawing.Point(120, 280)
        Me.PictureBoxField389.Name = "PictureBoxField389"
        Me.PictureBoxField389.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField389.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField389.TabIndex = 2229
        Me.PictureBoxField389.TabStop = False
        '
        'PictureBoxField390
        '
        Me.PictureBoxField390.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField390.Location = New System.Drawing.Point(120, 290)
        Me.PictureBoxField390.Name = "PictureBoxField390"
        Me.PictureBoxField390.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField390.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField390.TabIndex = 2230
        Me.PictureBoxField390.TabStop = False
        '
        'PictureBoxField391
        '
        Me.PictureBoxField391.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField391.Location = New System.Drawing.Point(130, 0)
        Me.PictureBoxField391.Name = "PictureBoxField391"
        Me.PictureBoxField391.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField391.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField391.TabIndex = 2231
        Me.PictureBoxField391.TabStop = False
        '
        'PictureBoxField392
        '
        Me.PictureBoxField392.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField392.Location = New System.Drawing.Point(130, 10)
        Me.PictureBoxField392.Name = "PictureBoxField392"
        Me.PictureBoxField392.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField392.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField392.TabIndex = 2232
        Me.PictureBoxField392.TabStop = False
        '
        'PictureBoxField393
        '
        Me.PictureBoxField393.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField393.Location = New System.Drawing.Point(130, 20)
        Me.PictureBoxField393.Name = "PictureBoxField393"
        Me.PictureBoxField393.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField393.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField393.TabIndex = 2233
        Me.PictureBoxField393.TabStop = False
        '
        'PictureBoxField394
        '
        Me.PictureBoxField394.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField394.Location = New System.Drawing.Point(130, 30)
        Me.PictureBoxField394.Name = "PictureBoxField394"
        Me.PictureBoxField394.Size = New System.Drawing.Size(10, 10)
    End Sub
End Class
