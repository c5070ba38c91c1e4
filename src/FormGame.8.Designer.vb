Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'PictureBoxField181
        '
        Me.PictureBoxField181.TabStop = False
        '
        'PictureBoxField182
        '
        Me.PictureBoxField182.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField182.Location = New System.Drawing.Point(60, 10)
        Me.PictureBoxField182.Name = "PictureBoxField182"
        Me.PictureBoxField182.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField182.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField182.TabIndex = 2022
        Me.PictureBoxField182.TabStop = False
        '
        'PictureBoxField183
        '
        Me.PictureBoxField183.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField183.Location = New System.Drawing.Point(60, 20)
        Me.PictureBoxField183.Name = "PictureBoxField183"
        Me.PictureBoxField183.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField183.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField183.TabIndex = 2023
        Me.PictureBoxField183.TabStop = False
        '
        'PictureBoxField184
        '
        Me.PictureBoxField184.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField184.Location = New System.Drawing.Point(60, 30)
        Me.PictureBoxField184.Name = "PictureBoxField184"
        Me.PictureBoxField184.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField184.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField184.TabIndex = 2024
        Me.PictureBoxField184.TabStop = False
        '
        'PictureBoxField185
        '
        Me.PictureBoxField185.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField185.Location = New System.Drawing.Point(60, 40)
        Me.PictureBoxField185.Name = "PictureBoxField185"
        Me.PictureBoxField185.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField185.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField185.TabIndex = 2025
        Me.PictureBoxField185.TabStop = False
        '
        'PictureBoxField186
        '
        Me.PictureBoxField186.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField186.Location = New System.Drawing.Point(60, 50)
        Me.PictureBoxField186.Name = "PictureBoxField186"
        Me.PictureBoxField186.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField186.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField186.TabIndex = 2026
        Me.PictureBoxField186.TabStop = False
        '
        'PictureBoxField187
        '
        Me.PictureBoxField187.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField187.Location = New System.Drawing.Point(60, 60)
        Me.PictureBoxField187.Name = "PictureBoxField187"
        Me.PictureBoxField187.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField187.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField187.TabIndex = 2027
        Me.PictureBoxField187.TabStop = False
        '
        'PictureBoxField188
        '
        Me.PictureBoxField188.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField188.Location = New System.Drawing.Point(60, 70)
        Me.PictureBoxField188.Name = "PictureBoxField188"
        Me.PictureBoxField188.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField188.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField188.TabIndex = 2028
        Me.PictureBoxField188.TabStop = False
        '
        'PictureBoxField189
        '
        Me.PictureBoxField189.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField189.Location = New System.Drawing.Point(60, 80)
        Me.PictureBoxField189.Name = "PictureBoxField189"
        Me.PictureBoxField189.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField189.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField189.TabIndex = 2029
        Me.PictureBoxField189.TabStop = False
        '
        'PictureBoxField190
        '
        Me.PictureBoxField190.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField190.Location = New System.Drawing.Point(60, 90)
        Me.PictureBoxField190.Name = "PictureBoxField190"
        Me.PictureBoxField190.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField190.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField190.TabIndex = 2030
        Me.PictureBoxField190.TabStop = False
        '
        'PictureBoxField191
        '
        Me.PictureBoxField191.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField191.Location = New System.Drawing.Point(60, 100)
        Me.PictureBoxField191.Name = "PictureBoxField191"
        Me.PictureBoxField191.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField191.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField191.TabIndex = 2031
        Me.PictureBoxField191.TabStop = False
        '
        'PictureBoxField192
        '
        Me.PictureBoxField192.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField192.Location = New System.Drawing.Point(60, 110)
        Me.PictureBoxField192.Name = "PictureBoxField192"
        Me.PictureBoxField192.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField192.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField192.TabIndex = 2032
        Me.PictureBoxField192.TabStop = False
        '
        'PictureBoxField193
        '
        Me.PictureBoxField193.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField193.Location = New System.Drawing.Point(60, 120)
        Me.PictureBoxField193.Name = "PictureBoxField193"
        Me.PictureBoxField193.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField193.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField193.TabIndex = 2033
        Me.PictureBoxField193.TabStop = False
        '
        'PictureBoxField194
        '
        Me.PictureBoxField194.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField194.Location = New System.Drawing.Point(60, 130)
        Me.PictureBoxField194.Name = "PictureBoxField194"
        Me.PictureBoxField194.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField194.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField194.TabIndex = 2034
        Me.PictureBoxField194.TabStop = False
        '
        'PictureBoxField195
        '
        Me.PictureBoxField195.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField195.Location = New System.Drawing.Point(60, 140)
        Me.PictureBoxField195.Name = "PictureBoxField195"
        Me.PictureBoxField195.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField195.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField195.TabIndex = 2035
        Me.PictureBoxField195.TabStop = False
        '
        'PictureBoxField196
        '
        Me.PictureBoxField196.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField196.Location = New System.Drawing.Point(60, 150)
        Me.PictureBoxField196.Name = "PictureBoxField196"
        Me.PictureBoxField196.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField196.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField196.TabIndex = 2036
        Me.PictureBoxField196.TabStop = False
        '
        'PictureBoxField197
        '
        Me.PictureBoxField197.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField197.Location = New System.Drawing.Point(60, 160)
        Me.PictureBoxField197.Name = "PictureBoxField197"
        Me.PictureBoxField197.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField197.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField197.TabIndex = 2037
        Me.PictureBoxField197.TabStop = False
        '
        'PictureBoxField198
        '
        Me.PictureBoxField198.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField198.Location = New System.Drawing.Point(60, 170)
        Me.PictureBoxField198.Name = "PictureBoxField198"
        Me.PictureBoxField198.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField198.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField198.TabIndex = 2038
        Me.PictureBoxField198.TabStop = False
        '
        'PictureBoxField199
        '
        Me.PictureBoxField199.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField199.Location = New System.Drawing.Point(60, 180)
        Me.PictureBoxField199.Name = "PictureBoxField199"
        Me.PictureBoxField199.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField199.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField199.TabIndex = 2039
        Me.PictureBoxField199.TabStop = False
        '
        'PictureBoxField200
        '
        Me.PictureBoxField200.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField200.Location = New System.Drawing.Point(60, 190)
        Me.PictureBoxField200.Name = "PictureBoxField200"
        Me.PictureBoxField200.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField200.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField200.TabIndex = 2040
        Me.PictureBoxField200.TabStop = False
        '
        'PictureBoxField201
        '
        Me.PictureBoxField201.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField201.Location = New System.Drawing.Point(60, 200)
        Me.PictureBoxField201.Name = "PictureBoxField201"
        Me.PictureBoxField201.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField201.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField201.TabIndex = 2041
        Me.PictureBoxField201.TabStop = False
        '
        'PictureBoxField202
        '
        Me.PictureBoxField202.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField202.Location = New System.Drawing.Point(60, 210)
        Me.PictureBoxField202.Name = "PictureBoxField202"
        Me.PictureBoxField202.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField202.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField202.TabIndex = 2042
        Me.PictureBoxField202.TabStop = False
        '
        'PictureBoxField203
        '
        Me.PictureBoxField203.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField203.Location = New System.Drawing.Point(60, 220)
        Me.PictureBoxField203.Name = "PictureBoxField203"
        Me.PictureBoxField203.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField203.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField203.TabIndex = 2043
        Me.PictureBoxField203.TabStop = False
        '
        'PictureBoxField204
        '
        Me.PictureBoxField204.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField204.Location = New System.Drawing.Point(60, 230)
        Me.PictureBoxField204.Name = "PictureBoxField204"
        Me.PictureBoxField204.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField204.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField204.TabIndex = 2044
        Me.PictureBoxField204.TabStop = False
        '
        'PictureBoxField205
        '
        Me.PictureBoxField205.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField205.Location = New System.Drawing.Point(60, 240)
        Me.PictureBoxField205.Name = "PictureBoxField205"
        Me.PictureBoxField205.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField205.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField205.TabIndex = 2045
        Me.PictureBoxField205.TabStop = False
        '
        'PictureBoxField206
        '
        Me.PictureBoxField206.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField206.Location = New System.Drawing.Point(60, 250)
        Me.PictureBoxField206.Name = "PictureBoxField206"
        Me.PictureBoxField206.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField206.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField206.TabIndex = 2046
        Me.PictureBoxField206.TabStop = False
        '
        'PictureBoxField207
        '
        Me.PictureBoxField207.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField207.Location = New System.Drawing.Point(60, 260)
        Me.PictureBoxField207.Name = "PictureBoxField207"
        Me.PictureBoxField207.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField207.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField207.TabIndex = 2047
        Me.PictureBoxField207.TabStop = False
        '
        'PictureBoxField208
        '
        Me.PictureBoxField208.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField208.Location = New System.Drawing.Point(60, 270)
        Me.PictureBoxField208.Name = "PictureBoxField208"
        Me.PictureBoxField208.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField208.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField208.TabIndex = 2048
        Me.PictureBoxField208.TabStop = False
        '
        'PictureBoxField209
        '
        Me.PictureBoxField209.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField209.Location = New System.Drawing.Point(60, 280)
        Me.PictureBoxField209.Name = "PictureBoxField209"
        Me.PictureBoxField209.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField209.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField209.TabIndex = 2049
        Me.PictureBoxField209.TabStop = False
        '
        'PictureBoxField210
        '
        Me.PictureBoxField210.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField210.Location = New System.Drawing.Point(60, 290)
        Me.PictureBoxField210.Name = "PictureBoxField210"
        Me.PictureBoxField210.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField210.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField210.TabIndex = 2050
        Me.PictureBoxField210.TabStop = False
        '
        'PictureBoxField211
        '
        Me.PictureBoxField211.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField211.Location = New System.Drawing.Point(70, 0)
        Me.PictureBoxField211.Name = "PictureBoxField211"
        Me.PictureBoxField211.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField211.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField211.TabIndex = 2051
        Me.PictureBoxField211.TabStop = False
        '
        'PictureBoxField212
        '
        Me.PictureBoxField212.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField212.Location = New System.Drawing.Point(70, 10)
        Me.PictureBoxField212.Name = "PictureBoxField212"
        Me.PictureBoxField212.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField212.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField212.TabIndex = 2052
        Me.PictureBoxField212.TabStop = False
        '
        'PictureBoxField213
        '
        Me.PictureBoxField213.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField213.Location = New System.Drawing.Point(70, 20)
        Me.PictureBoxField213.Name = "PictureBoxField213"
        Me.PictureBoxField213.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField213.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField213.TabIndex = 2053
        Me.PictureBoxField213.TabStop = False
        '
        'PictureBoxField214
        '
        Me.PictureBoxField214.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField214.Location = New System.Drawing.Point(70, 30)
        Me.PictureBoxField214.Name = "PictureBoxField214"
        Me.PictureBoxField214.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField214.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField214.TabIndex = 2054
        Me.PictureBoxField214.TabStop = False
        '
        'PictureBoxField215
        '
        Me.PictureBoxField215.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField215.Location = New System.Drawing.Point(70, 40)
        Me.PictureBoxField215.Name = "PictureBoxField215"
        Me.PictureBoxField215.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField215.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField215.TabIndex = 2055
        Me.PictureBoxField215.TabStop = False
        '
        'PictureBoxField216
        '
        Me.PictureBoxField216.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField216.Location = New System.Drawing.Point(70, 50)
        Me.PictureBoxField216.Name = "PictureBoxField216"
        Me.PictureBoxField216.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField216.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField216.TabIndex = 2056
        Me.PictureBoxField216.TabStop = False
        '
        'PictureBoxField217
        '
        Me.PictureBoxField217.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField217.Location = New System.Drawing.Point(70, 60)
        Me.PictureBoxField217.Name = "PictureBoxField217"
        Me.PictureBoxField217.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField217.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField217.TabIndex = 2057
        Me.PictureBoxField217.TabStop = False
        '
        'PictureBoxField218
        '
        Me.PictureBoxField218.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField218.Location = New System.Drawing.Point(70, 70)
        Me.PictureBoxField218.Name = "PictureBoxField218"
        Me.PictureBoxField218.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField218.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField218.TabIndex = 2058
        Me.PictureBoxField218.TabStop = False
        '
        'PictureBoxField219
        '
        Me.PictureBoxField219.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField219.Location = New System.Drawing.Point(70, 80)
        Me.PictureBoxField219.Name = "PictureBoxField219"
        Me.PictureBoxField219.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField219.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField219.TabIndex = 2059
        Me.PictureBoxField219.TabStop = False
        '
        'PictureBoxField220
        '
        Me.PictureBoxField220.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField220.Location = New System.Drawing.Point(70, 90)
        Me.PictureBoxField220.Name = "PictureBoxField220"
        Me.PictureBoxField220.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField220.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField220.TabIndex = 2060
        Me.PictureBoxField220.TabStop = False
        '
        'PictureBoxField221
        '
        Me.PictureBoxField221.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField221.Location = New System.Drawing.Point(70, 100)
        Me.PictureBoxField221.Name = "PictureBoxField221"
        Me.PictureBoxField221.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField221.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField221.TabIndex = 2061
        Me.PictureBoxField221.TabStop = False
        '
        'PictureBoxField222
        '
        Me.PictureBoxField222.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField222.Location = New System.Drawing.Point(70, 110)
        Me.PictureBoxField222.Name = "PictureBoxField222"
        Me.PictureBoxField222.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField222.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField222.TabIndex = 2062
        Me.PictureBoxField222.TabStop = False
        '
        'PictureBoxField223
        '
        Me.PictureBoxField223.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField223.Location = New System.Drawing.Point(70, 120)
        Me.PictureBoxField223.Name = "PictureBoxField223"
        Me.PictureBoxField223.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField223.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField223.TabIndex = 2063
        Me.PictureBoxField223.TabStop = False
        '
        'PictureBoxField224
        '
        Me.PictureBoxField224.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField224.Location = New System.Drawing.Point(70, 130)
        Me.PictureBoxField224.Name = "PictureBoxField224"
        Me.PictureBoxField224.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField224.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField224.TabIndex = 2064
        Me.PictureBoxField224.TabStop = False
        '
        'PictureBoxField225
        '
        Me.PictureBoxField225.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField225.Location = New System.Drawing.Point(70, 140)
        Me.PictureBoxField225.Name = "PictureBoxField225"
        Me.PictureBoxField225.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField225.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField225.TabIndex = 2065
        Me.PictureBoxField225.TabStop = False
        '
        'PictureBoxField226
        '
        Me.PictureBoxField226.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField226.Location = New System.Drawing.Point(70, 150)
        Me.PictureBoxField226.Name = "PictureBoxField226"
        Me.PictureBoxField226.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField226.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField226.TabIndex = 2066
        Me.PictureBoxField226.TabStop = False
        '
        'PictureBoxField227
        '
        Me.PictureBoxField227.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField227.Location = New System.Drawing.Point(70, 160)
        Me.PictureBoxField227.Name = "PictureBoxField227"
        Me.PictureBoxField227.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField227.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField227.TabIndex = 2067
        Me.PictureBoxField227.TabStop = False
        '
        'PictureBoxField228
        '
        Me.PictureBoxField228.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField228.Location = New System.Drawing.Point(70, 170)
        Me.PictureBoxField228.Name = "PictureBoxField228"
        Me.PictureBoxField228.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField228.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField228.TabIndex = 2068
        Me.PictureBoxField228.TabStop = False
        '
        'PictureBoxField229
        '
        Me.PictureBoxField229.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField229.Location = New System.Drawing.Point(70, 180)
        Me.PictureBoxField229.Name = "PictureBoxField229"
        Me.PictureBoxField229.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField229.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField229.TabIndex = 2069
        Me.PictureBoxField229.TabStop = False
        '
        'PictureBoxField230
        '
        Me.PictureBoxField230.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField230.Location = New System.Drawing.Point(70, 190)
        Me.PictureBoxField230.Name = "PictureBoxField230"
        Me.PictureBoxField230.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField230.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField230.TabIndex = 2070
        Me.PictureBoxField230.TabStop = False
        '
        'PictureBoxField231
        '
        Me.PictureBoxField231.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField231.Location = New System.Drawing.Point(70, 200)
        Me.PictureBoxField231.Name = "PictureBoxField231"
        Me.PictureBoxField231.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField231.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField231.TabIndex = 2071
        Me.PictureBoxField231.TabStop = False
        '
        'PictureBoxField232
        '
        Me.PictureBoxField232.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField232.Location = New System.Drawing.Point(70, 210)
        Me.PictureBoxField232.Name = "PictureBoxField232"
        Me.PictureBoxField232.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField232.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField232.TabIndex = 2072
        Me.PictureBoxField232.TabStop = False
        '
        'PictureBoxField233
        '
        Me.PictureBoxField233.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField233.Location = New System.Drawing.Point(70, 220)
        Me.PictureBoxField233.Name = "PictureBoxField233"
        Me.PictureBoxField233.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField233.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField233.TabIndex = 2073
        Me.PictureBoxField233.TabStop = False
        '
        'PictureBoxField234
        '
        Me.PictureBoxField234.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField234.Location = New System.Drawing.Point(70, 230)
        Me.PictureBoxField234.Name = "PictureBoxField234"
        Me.PictureBoxField234.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField234.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField234.TabIndex = 2074
        Me.PictureBoxField234.TabStop = False
        '
        'PictureBoxField235
        '
        Me.PictureBoxField235.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField235.Location = New System.Drawing.Point(70, 240)
        Me.PictureBoxField235.Name = "PictureBoxField235"
        Me.PictureBoxField235.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField235.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField235.TabIndex = 2075
        Me.PictureBoxField235.TabStop = False
        '
        'PictureBoxField236
        '
        Me.PictureBoxField236.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField236.Location = New System.Drawing.Point(70, 250)
        Me.PictureBoxField236.Name = "PictureBoxField236"
        Me.PictureBoxField236.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField236.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField236.TabIndex = 2076
        Me.PictureBoxField236.TabStop = False
        '
        'PictureBoxField237
        '
        Me.PictureBoxField237.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField237.Location = New System.Drawing.Point(70, 260)
        Me.PictureBoxField237.Name = "PictureBoxField237"
        Me.PictureBoxField237.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField237.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField237.TabIndex = 2077
        Me.PictureBoxField237.TabStop = False
        '
        'PictureBoxField238
        '
        Me.PictureBoxField238.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField238.Location = New System.Drawing.Point(70, 270)
        Me.PictureBoxField238.Name = "PictureBoxField238"
        Me.PictureBoxField238.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField238.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField238.TabIndex = 2078
        Me.PictureBoxField238.TabStop = False
        '
        'PictureBoxField239
        '
        Me.PictureBoxField239.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField239.Location = New System.Drawing.Point(70, 280)
        Me.PictureBoxField239.Name = "PictureBoxField239"
        Me.PictureBoxField239.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField239.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField239.TabIndex = 2079
        Me.PictureBoxField239.TabStop = False
        '
        'PictureBoxField240
        '
        Me.PictureBoxField240.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField240.Location = New System.Drawing.Point(70, 290)
        Me.PictureBoxField240.Name = "PictureBoxField240"
        Me.PictureBoxField240.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField240.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField240.TabIndex = 2080
        Me.PictureBoxField240.TabStop = False
        '
        'PictureBoxField241
        '
        Me.PictureBoxField241.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField241.Location = New System.Drawing.Point(80, 0)
        Me.PictureBoxField241.Name = "PictureBoxField241"
        Me.PictureBoxField241.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField241.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField241.TabIndex = 2081
        Me.PictureBoxField241.TabStop = False
        '
        'PictureBoxField242
        '
        Me.PictureBoxField242.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField242.Location = New System.Drawing.Point(80, 10)
        Me.PictureBoxField242.Name = "PictureBoxField242"
        Me.PictureBoxField242.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField242.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField242.TabIndex = 2082
        Me.PictureBoxField242.TabStop = False
        '
        'PictureBoxField243
        '
        Me.PictureBoxField243.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField243.Location = New System.Drawing.Point(80, 20)
        Me.PictureBoxField243.Name = "PictureBoxField243"
        Me.PictureBoxField243.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField243.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField243.TabIndex = 2083
        Me.PictureBoxField243.TabStop = False
        '
        'PictureBoxField244
        '
        Me.PictureBoxField244.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField244.Location = New System.Drawing.Point(80, 30)
        Me.PictureBoxField244.Name = "PictureBoxField244"
        Me.PictureBoxField244.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField244.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField244.TabIndex = 2084
        Me.PictureBoxField244.TabStop = False
        '
        'PictureBoxField245
        '
        Me.PictureBoxField245.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField245.Location = New System.Drawing.Point(80, 40)
        Me.PictureBoxField245.Name = "PictureBoxField245"
        Me.PictureBoxField245.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField245.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField245.TabIndex = 2085
        Me.PictureBoxField245.TabStop = False
        '
        'PictureBoxField246
        '
        Me.PictureBoxField246.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField246.Location = New System.Drawing.Point(80, 50)
        Me.PictureBoxField246.Name = "PictureBoxField246"
        Me.PictureBoxField246.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField246.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField246.TabIndex = 2086
        Me.PictureBoxField246.TabStop = False
        '
        'PictureBoxField247
        '
        Me.PictureBoxField247.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField247.Location = New System.Drawing.Point(80, 60)
        Me.PictureBoxField247.Name = "PictureBoxField247"
        Me.PictureBoxField247.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField247.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField247.TabIndex = 2087
        Me.PictureBoxField247.TabStop = False
        '
        'PictureBoxField248
        '
        Me.PictureBoxField248.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField248.Location = New System.Drawing.Point(80, 70)
        Me.PictureBoxField248.Name = "PictureBoxField248"
        Me.PictureBoxField248.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField248.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField248.TabIndex = 2088
        Me.PictureBoxField248.TabStop = False
        '
        'PictureBoxField249
        '
        Me.PictureBoxField249.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField249.Location = New System.Drawing.Point(80, 80)
        Me.PictureBoxField249.Name = "PictureBoxField249"
        Me.PictureBoxField249.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField249.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField249.TabIndex = 2089
        Me.PictureBoxField249.TabStop = False
        '
        'PictureBoxField250
        '
        Me.PictureBoxField250.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField250.Location = New System.Drawing.Point(80, 90)
        Me.PictureBoxField250.Name = "PictureBoxField250"
        Me.PictureBoxField250.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField250.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField250.TabIndex = 2090
        Me.PictureBoxField250.TabStop = False
        '
        'PictureBoxField251
        '
        Me.PictureBoxField251.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField251.Location = New System.Drawing.Point(80, 100)
        Me.PictureBoxField251.Name = "PictureBoxField251"
        Me.PictureBoxField251.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField251.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField251.TabIndex = 2091
        Me.PictureBoxField251.TabStop = False
        '
        'PictureBoxField252
        '
        Me.PictureBoxField252.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField252.Location = New System.Drawing.Point(80, 110)
        Me.PictureBoxField252.Name = "PictureBoxField252"
        Me.PictureBoxField252.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField252.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField252.TabIndex = 2092
        Me.PictureBoxField252.TabStop = False
        '
        'PictureBoxField253
        '
        Me.PictureBoxField253.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField253.Location = New System.Drawing.Point(80, 120)
        Me.PictureBoxField253.Name = "PictureBoxField253"
        Me.PictureBoxField253.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField253.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField253.TabIndex = 2093
        Me.PictureBoxField253.TabStop = False
        '
        'PictureBoxField254
        '
        Me.PictureBoxField254.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField254.Location = New System.Drawing.Point(80, 130)
        Me.PictureBoxField254.Name = "PictureBoxField254"
        Me.PictureBoxField254.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField254.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField254.TabIndex = 2094
        Me.PictureBoxField254.TabStop = False
        '
        'PictureBoxField255
        '
        Me.PictureBoxField255.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField255.Location = New System.Drawing.Point(80, 140)
        Me.PictureBoxField255.Name = "PictureBoxField255"
        Me.PictureBoxField255.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField255.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField255.TabIndex = 2095
        Me.PictureBoxField255.TabStop = False
        '
        'PictureBoxField256
        '
        Me.PictureBoxField256.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField256.Location = New System.Drawing.Point(80, 150)
        Me.PictureBoxField256.Name = "PictureBoxField256"
        Me.PictureBoxField256.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField256.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField256.TabIndex = 2096
        Me.PictureBoxField256.TabStop = False
        '
        'PictureBoxField257
        '
        Me.PictureBoxField257.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField257.Location = New System.Drawing.Point(80, 160)
        Me.PictureBoxField257.Name = "PictureBoxField257"
        Me.PictureBoxField257.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField257.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField257.TabIndex = 2097
        Me.PictureBoxField257.TabStop = False
        '
        'PictureBoxField258
        '
        Me.PictureBoxField258.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField258.Location = New System.Drawing.Point(80, 170)
        Me.PictureBoxField258.Name = "PictureBoxField258"
        Me.PictureBoxField258.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField258.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField258.TabIndex = 2098
        Me.PictureBoxField258.TabStop = False
        '
        'PictureBoxField259
        '
        Me.PictureBoxField259.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField259.Location = New System.Drawing.Point(80, 180)
        Me.PictureBoxField259.Name = "PictureBoxField259"
        Me.PictureBoxField259.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField259.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField259.TabIndex = 2099
        Me.PictureBoxField259.TabStop = False
        '
        'PictureBoxField260
        '
        Me.PictureBoxField260.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField260.Location = New System.Drawing.Point(80, 190)
        Me.PictureBoxField260.Name = "PictureBoxField260"
        Me.PictureBoxField260.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField260.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField260.TabIndex = 2100
        Me.PictureBoxField260.TabStop = False
        '
        'PictureBoxField261
        '
        Me.PictureBoxField261.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField261.Location = New System.Drawing.Point(80, 200)
        Me.PictureBoxField261.Name = "PictureBoxField261"
        Me.PictureBoxField261.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField261.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField261.TabIndex = 2101
        Me.PictureBoxField261.TabStop = False
        '
        'PictureBoxField262
        '
        Me.PictureBoxField262.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField262.Location = New System.Drawing.Point(80, 210)
        Me.PictureBoxField262.Name = "PictureBoxField262"
        Me.PictureBoxField262.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField262.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField262.TabIndex = 2102
        Me.PictureBoxField262.TabStop = False
        '
        'PictureBoxField263
        '
        Me.PictureBoxField263.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField263.Location = New System.Drawing.Point(80, 220)
        Me.PictureBoxField263.Name = "PictureBoxField263"
        Me.PictureBoxField263.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField263.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField263.TabIndex = 2103
        Me.PictureBoxField263.TabStop = False
        '
        'PictureBoxField264
        '
        Me.PictureBoxField264.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField264.Location = New System.Drawing.Point(80, 230)
        Me.PictureBoxField264.Name = "PictureBoxField264"
        Me.PictureBoxField264.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField264.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField264.TabIndex = 2104
        Me.PictureBoxField264.TabStop = False
        '
        'PictureBoxField265
        '
        Me.PictureBoxField265.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField265.Location = New System.Drawing.Point(80, 240)
        Me.PictureBoxField265.Name = "PictureBoxField265"
        Me.PictureBoxField265.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField265.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField265.TabIndex = 2105
        Me.PictureBoxField265.TabStop = False
        '
        'PictureBoxField266
        '
        Me.PictureBoxField266.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField266.Location = New System.Drawing.Point(80, 250)
        Me.PictureBoxField266.Name = "PictureBoxField266"
        Me.PictureBoxField266.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField266.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField266.TabIndex = 2106
        Me.PictureBoxField266.TabStop = False
        '
        'PictureBoxField267
        '
        Me.PictureBoxField267.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField267.Location = New System.Drawing.Point(80, 260)
        Me.PictureBoxField267.Name = "PictureBoxField267"
        Me.PictureBoxField267.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField267.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField267.TabIndex = 2107
        Me.PictureBoxField267.TabStop = False
        '
        'PictureBoxField268
        '
        Me.PictureBoxField268.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField268.Location = New System.Drawing.Point(80, 270)
        Me.PictureBoxField268.Name = "PictureBoxField268"
        Me.PictureBoxField268.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField268.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField268.TabIndex = 2108
        Me.PictureBoxField268.TabStop = False
        '
        'PictureBoxField269
        '
        Me.PictureBoxField269.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField269.Location = New System.Drawing.Point(80, 280)
        Me.PictureBoxField269.Name = "PictureBoxField269"
        Me.PictureBoxField269.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField269.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField269.TabIndex = 2109
        Me.PictureBoxField269.TabStop = False
        '
        'PictureBoxField270
        '
        Me.PictureBoxField270.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField270.Location = New System.Drawing.Point(80, 290)
        Me.PictureBoxField270.Name = "PictureBoxField270"
        Me.PictureBoxField270.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField270.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField270.TabIndex = 2110
        Me.PictureBoxField270.TabStop = False
        '
        'PictureBoxField271
        '
        Me.PictureBoxField271.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField271.Location = New System.Drawing.Point(90, 0)
        Me.PictureBoxField271.Name = "PictureBoxField271"
        Me.PictureBoxField271.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField271.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField271.TabIndex = 2111
        Me.PictureBoxField271.TabStop = False
        '
        'PictureBoxField272
        '
        Me.PictureBoxField272.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField272.Location = New System.Drawing.Point(90, 10)
        Me.PictureBoxField272.Name = "PictureBoxField272"
        Me.PictureBoxField272.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField272.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField272.TabIndex = 2112
        Me.PictureBoxField272.TabStop = False
        '
        'PictureBoxField273
        '
        Me.PictureBoxField273.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField273.Location = New System.Drawing.Point(90, 20)
        Me.PictureBoxField273.Name = "PictureBoxField273"
        Me.PictureBoxField273.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField273.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField273.TabIndex = 2113
        Me.PictureBoxField273.TabStop = False
        '
        'PictureBoxField274
        '
        Me.PictureBoxField274.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField274.Location = New System.Drawing.Point(90, 30)
        Me.PictureBoxField274.Name = "PictureBoxField274"
        Me.PictureBoxField274.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField274.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField274.TabIndex = 2114
        Me.PictureBoxField274.TabStop = False
        '
        'PictureBoxField275
        '
        Me.PictureBoxField275.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField275.Location = New System.Drawing.Point(90, 40)
        Me.PictureBoxField275.Name = "PictureBoxField275"
        Me.PictureBoxField275.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField275.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField275.TabIndex = 2115
        Me.PictureBoxField275.TabStop = False
        '
        'PictureBoxField276
        '
        Me.PictureBoxField276.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField276.Location = New System.Drawing.Point(90, 50)
        Me.PictureBoxField276.Name = "PictureBoxField276"
        Me.PictureBoxField276.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField276.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField276.TabIndex = 2116
        Me.PictureBoxField276.TabStop = False
        '
        'PictureBoxField277
        '
        Me.PictureBoxField277.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField277.Location = New System.Drawing.Point(90, 60)
        Me.PictureBoxField277.Name = "PictureBoxField277"
        Me.PictureBoxField277.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField277.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField277.TabIndex = 2117
        Me.PictureBoxField277.TabStop = False
        '
        'PictureBoxField278
        '
        Me.PictureBoxField278.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField278.Location = New System.Drawing.Point(90, 70)
        Me.PictureBoxField278.Name = "PictureBoxField278"
        Me.PictureBoxField278.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField278.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField278.TabIndex = 2118
        Me.PictureBoxField278.TabStop = False
        '
        'PictureBoxField279
        '
        Me.PictureBoxField279.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField279.Location = New System.Drawing.Point(90, 80)
        Me.PictureBoxField279.Name = "PictureBoxField279"
        Me.PictureBoxField279.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField279.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField279.TabIndex = 2119
        Me.PictureBoxField279.TabStop = False
        '
        'PictureBoxField280
        '
        Me.PictureBoxField280.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField280.Location = New System.Drawing.Point(90, 90)
        Me.PictureBoxField280.Name = "PictureBoxField280"
        Me.PictureBoxField280.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField280.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField280.TabIndex = 2120
        Me.PictureBoxField280.TabStop = False
        '
        'PictureBoxField281
        '
        Me.PictureBoxField281.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField281.Location = New System.Drawing.Point(90, 100)
        Me.PictureBoxField281.Name = "PictureBoxField281"
        Me.PictureBoxField281.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField281.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField281.TabIndex = 2121
        Me.PictureBoxField281.TabStop = False
        '
        'PictureBoxField282
        '
        Me.PictureBoxField282.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField282.Location = New System.Drawing.Point(90, 110)
        Me.PictureBoxField282.Name = "PictureBoxField282"
        Me.PictureBoxField282.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField282.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField282.TabIndex = 2122
        Me.PictureBoxField282.TabStop = False
        '
        'PictureBoxField283
        '
        Me.PictureBoxField283.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField283.Location = New System.Drawing.Point(90, 120)
        Me.PictureBoxField283.Name = "PictureBoxField283"
        Me.PictureBoxField283.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField283.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField283.TabIndex = 2123
        Me.PictureBoxField283.TabStop = False
        '
        'PictureBoxField284
        '
        Me.PictureBoxField284.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField284.Location = New System.Drawing.Point(90, 130)
        Me.PictureBoxField284.Name = "PictureBoxField284"
        Me.PictureBoxField284.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField284.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField284.TabIndex = 2124
        Me.PictureBoxField284.TabStop = False
        '
        'PictureBoxField285
        '
        Me.PictureBoxField285.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField285.Location = New System.Drawing.Point(90, 140)
        Me.PictureBoxField285.Name = "PictureBoxField285"
        Me.PictureBoxField285.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField285.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField285.TabIndex = 2125
        Me.PictureBoxField285.TabStop = False
        '
        'PictureBoxField286
        '
        Me.PictureBoxField286.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField286.Location = New System.Drawing.Point(90, 150)
        Me.PictureBoxField286.Name = "PictureBoxField286"
        Me.PictureBoxField286.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField286.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField286.TabIndex = 2126
        Me.PictureBoxField286.TabStop = False
        '
        'PictureBoxField287
        '
        Me.PictureBoxField287.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField287.Location = New System.Drawing.Point(90, 160)
        Me.PictureBoxField287.Name = "PictureBoxField287"
        Me.PictureBoxField287.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField287.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField287.TabIndex = 2127
        Me.PictureBoxField287.TabStop = False
        '
        'PictureBoxField288
        '
        Me.PictureBoxField288.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField288.Location = New System.Drawing.Point(90, 170)
        Me.PictureBoxField288.Name = "PictureBoxField288"
        Me.PictureBoxField288.Size = New System.Drawing.Size(10, 10)

    End Sub

End Class
