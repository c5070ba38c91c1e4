Partial Class FormGame
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.PictureBoxField74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField74.TabIndex = 1914
        Me.PictureBoxField74.TabStop = False
        '
        'PictureBoxField75
        '
        Me.PictureBoxField75.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField75.Location = New System.Drawing.Point(20, 140)
        Me.PictureBoxField75.Name = "PictureBoxField75"
        Me.PictureBoxField75.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField75.TabIndex = 1915
        Me.PictureBoxField75.TabStop = False
        '
        'PictureBoxField76
        '
        Me.PictureBoxField76.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField76.Location = New System.Drawing.Point(20, 150)
        Me.PictureBoxField76.Name = "PictureBoxField76"
        Me.PictureBoxField76.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField76.TabIndex = 1916
        Me.PictureBoxField76.TabStop = False
        '
        'PictureBoxField77
        '
        Me.PictureBoxField77.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField77.Location = New System.Drawing.Point(20, 160)
        Me.PictureBoxField77.Name = "PictureBoxField77"
        Me.PictureBoxField77.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField77.TabIndex = 1917
        Me.PictureBoxField77.TabStop = False
        '
        'PictureBoxField78
        '
        Me.PictureBoxField78.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField78.Location = New System.Drawing.Point(20, 170)
        Me.PictureBoxField78.Name = "PictureBoxField78"
        Me.PictureBoxField78.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField78.TabIndex = 1918
        Me.PictureBoxField78.TabStop = False
        '
        'PictureBoxField79
        '
        Me.PictureBoxField79.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField79.Location = New System.Drawing.Point(20, 180)
        Me.PictureBoxField79.Name = "PictureBoxField79"
        Me.PictureBoxField79.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField79.TabIndex = 1919
        Me.PictureBoxField79.TabStop = False
        '
        'PictureBoxField80
        '
        Me.PictureBoxField80.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField80.Location = New System.Drawing.Point(20, 190)
        Me.PictureBoxField80.Name = "PictureBoxField80"
        Me.PictureBoxField80.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField80.TabIndex = 1920
        Me.PictureBoxField80.TabStop = False
        '
        'PictureBoxField81
        '
        Me.PictureBoxField81.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField81.Location = New System.Drawing.Point(20, 200)
        Me.PictureBoxField81.Name = "PictureBoxField81"
        Me.PictureBoxField81.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField81.TabIndex = 1921
        Me.PictureBoxField81.TabStop = False
        '
        'PictureBoxField82
        '
        Me.PictureBoxField82.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField82.Location = New System.Drawing.Point(20, 210)
        Me.PictureBoxField82.Name = "PictureBoxField82"
        Me.PictureBoxField82.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField82.TabIndex = 1922
        Me.PictureBoxField82.TabStop = False
        '
        'PictureBoxField83
        '
        Me.PictureBoxField83.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField83.Location = New System.Drawing.Point(20, 220)
        Me.PictureBoxField83.Name = "PictureBoxField83"
        Me.PictureBoxField83.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField83.TabIndex = 1923
        Me.PictureBoxField83.TabStop = False
        '
        'PictureBoxField84
        '
        Me.PictureBoxField84.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField84.Location = New System.Drawing.Point(20, 230)
        Me.PictureBoxField84.Name = "PictureBoxField84"
        Me.PictureBoxField84.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField84.TabIndex = 1924
        Me.PictureBoxField84.TabStop = False
        '
        'PictureBoxField85
        '
        Me.PictureBoxField85.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField85.Location = New System.Drawing.Point(20, 240)
        Me.PictureBoxField85.Name = "PictureBoxField85"
        Me.PictureBoxField85.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField85.TabIndex = 1925
        Me.PictureBoxField85.TabStop = False
        '
        'PictureBoxField86
        '
        Me.PictureBoxField86.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField86.Location = New System.Drawing.Point(20, 250)
        Me.PictureBoxField86.Name = "PictureBoxField86"
        Me.PictureBoxField86.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField86.TabIndex = 1926
        Me.PictureBoxField86.TabStop = False
        '
        'PictureBoxField87
        '
        Me.PictureBoxField87.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField87.Location = New System.Drawing.Point(20, 260)
        Me.PictureBoxField87.Name = "PictureBoxField87"
        Me.PictureBoxField87.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField87.TabIndex = 1927
        Me.PictureBoxField87.TabStop = False
        '
        'PictureBoxField88
        '
        Me.PictureBoxField88.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField88.Location = New System.Drawing.Point(20, 270)
        Me.PictureBoxField88.Name = "PictureBoxField88"
        Me.PictureBoxField88.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField88.TabIndex = 1928
        Me.PictureBoxField88.TabStop = False
        '
        'PictureBoxField89
        '
        Me.PictureBoxField89.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField89.Location = New System.Drawing.Point(20, 280)
        Me.PictureBoxField89.Name = "PictureBoxField89"
        Me.PictureBoxField89.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField89.TabIndex = 1929
        Me.PictureBoxField89.TabStop = False
        '
        'PictureBoxField90
        '
        Me.PictureBoxField90.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField90.Location = New System.Drawing.Point(20, 290)
        Me.PictureBoxField90.Name = "PictureBoxField90"
        Me.PictureBoxField90.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField90.TabIndex = 1930
        Me.PictureBoxField90.TabStop = False
        '
        'PictureBoxField91
        '
        Me.PictureBoxField91.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField91.Location = New System.Drawing.Point(30, 0)
        Me.PictureBoxField91.Name = "PictureBoxField91"
        Me.PictureBoxField91.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField91.TabIndex = 1931
        Me.PictureBoxField91.TabStop = False
        '
        'PictureBoxField92
        '
        Me.PictureBoxField92.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField92.Location = New System.Drawing.Point(30, 10)
        Me.PictureBoxField92.Name = "PictureBoxField92"
        Me.PictureBoxField92.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField92.TabIndex = 1932
        Me.PictureBoxField92.TabStop = False
        '
        'PictureBoxField93
        '
        Me.PictureBoxField93.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField93.Location = New System.Drawing.Point(30, 20)
        Me.PictureBoxField93.Name = "PictureBoxField93"
        Me.PictureBoxField93.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField93.TabIndex = 1933
        Me.PictureBoxField93.TabStop = False
        '
        'PictureBoxField94
        '
        Me.PictureBoxField94.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField94.Location = New System.Drawing.Point(30, 30)
        Me.PictureBoxField94.Name = "PictureBoxField94"
        Me.PictureBoxField94.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField94.TabIndex = 1934
        Me.PictureBoxField94.TabStop = False
        '
        'PictureBoxField95
        '
        Me.PictureBoxField95.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField95.Location = New System.Drawing.Point(30, 40)
        Me.PictureBoxField95.Name = "PictureBoxField95"
        Me.PictureBoxField95.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField95.TabIndex = 1935
        Me.PictureBoxField95.TabStop = False
        '
        'PictureBoxField96
        '
        Me.PictureBoxField96.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField96.Location = New System.Drawing.Point(30, 50)
        Me.PictureBoxField96.Name = "PictureBoxField96"
        Me.PictureBoxField96.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField96.TabIndex = 1936
        Me.PictureBoxField96.TabStop = False
        '
        'PictureBoxField97
        '
        Me.PictureBoxField97.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField97.Location = New System.Drawing.Point(30, 60)
        Me.PictureBoxField97.Name = "PictureBoxField97"
        Me.PictureBoxField97.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField97.TabIndex = 1937
        Me.PictureBoxField97.TabStop = False
        '
        'PictureBoxField98
        '
        Me.PictureBoxField98.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField98.Location = New System.Drawing.Point(30, 70)
        Me.PictureBoxField98.Name = "PictureBoxField98"
        Me.PictureBoxField98.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField98.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField98.TabIndex = 1938
        Me.PictureBoxField98.TabStop = False
        '
        'PictureBoxField99
        '
        Me.PictureBoxField99.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField99.Location = New System.Drawing.Point(30, 80)
        Me.PictureBoxField99.Name = "PictureBoxField99"
        Me.PictureBoxField99.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField99.TabIndex = 1939
        Me.PictureBoxField99.TabStop = False
        '
        'PictureBoxField100
        '
        Me.PictureBoxField100.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField100.Location = New System.Drawing.Point(30, 90)
        Me.PictureBoxField100.Name = "PictureBoxField100"
        Me.PictureBoxField100.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField100.TabIndex = 1940
        Me.PictureBoxField100.TabStop = False
        '
        'PictureBoxField101
        '
        Me.PictureBoxField101.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField101.Location = New System.Drawing.Point(30, 100)
        Me.PictureBoxField101.Name = "PictureBoxField101"
        Me.PictureBoxField101.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField101.TabIndex = 1941
        Me.PictureBoxField101.TabStop = False
        '
        'PictureBoxField102
        '
        Me.PictureBoxField102.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField102.Location = New System.Drawing.Point(30, 110)
        Me.PictureBoxField102.Name = "PictureBoxField102"
        Me.PictureBoxField102.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField102.TabIndex = 1942
        Me.PictureBoxField102.TabStop = False
        '
        'PictureBoxField103
        '
        Me.PictureBoxField103.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField103.Location = New System.Drawing.Point(30, 120)
        Me.PictureBoxField103.Name = "PictureBoxField103"
        Me.PictureBoxField103.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField103.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField103.TabIndex = 1943
        Me.PictureBoxField103.TabStop = False
        '
        'PictureBoxField104
        '
        Me.PictureBoxField104.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField104.Location = New System.Drawing.Point(30, 130)
        Me.PictureBoxField104.Name = "PictureBoxField104"
        Me.PictureBoxField104.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField104.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField104.TabIndex = 1944
        Me.PictureBoxField104.TabStop = False
        '
        'PictureBoxField105
        '
        Me.PictureBoxField105.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField105.Location = New System.Drawing.Point(30, 140)
        Me.PictureBoxField105.Name = "PictureBoxField105"
        Me.PictureBoxField105.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField105.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField105.TabIndex = 1945
        Me.PictureBoxField105.TabStop = False
        '
        'PictureBoxField106
        '
        Me.PictureBoxField106.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField106.Location = New System.Drawing.Point(30, 150)
        Me.PictureBoxField106.Name = "PictureBoxField106"
        Me.PictureBoxField106.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField106.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField106.TabIndex = 1946
        Me.PictureBoxField106.TabStop = False
        '
        'PictureBoxField107
        '
        Me.PictureBoxField107.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField107.Location = New System.Drawing.Point(30, 160)
        Me.PictureBoxField107.Name = "PictureBoxField107"
        Me.PictureBoxField107.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField107.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField107.TabIndex = 1947
        Me.PictureBoxField107.TabStop = False
        '
        'PictureBoxField108
        '
        Me.PictureBoxField108.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField108.Location = New System.Drawing.Point(30, 170)
        Me.PictureBoxField108.Name = "PictureBoxField108"
        Me.PictureBoxField108.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField108.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField108.TabIndex = 1948
        Me.PictureBoxField108.TabStop = False
        '
        'PictureBoxField109
        '
        Me.PictureBoxField109.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField109.Location = New System.Drawing.Point(30, 180)
        Me.PictureBoxField109.Name = "PictureBoxField109"
        Me.PictureBoxField109.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField109.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField109.TabIndex = 1949
        Me.PictureBoxField109.TabStop = False
        '
        'PictureBoxField110
        '
        Me.PictureBoxField110.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField110.Location = New System.Drawing.Point(30, 190)
        Me.PictureBoxField110.Name = "PictureBoxField110"
        Me.PictureBoxField110.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField110.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField110.TabIndex = 1950
        Me.PictureBoxField110.TabStop = False
        '
        'PictureBoxField111
        '
        Me.PictureBoxField111.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField111.Location = New System.Drawing.Point(30, 200)
        Me.PictureBoxField111.Name = "PictureBoxField111"
        Me.PictureBoxField111.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField111.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField111.TabIndex = 1951
        Me.PictureBoxField111.TabStop = False
        '
        'PictureBoxField112
        '
        Me.PictureBoxField112.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField112.Location = New System.Drawing.Point(30, 210)
        Me.PictureBoxField112.Name = "PictureBoxField112"
        Me.PictureBoxField112.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField112.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField112.TabIndex = 1952
        Me.PictureBoxField112.TabStop = False
        '
        'PictureBoxField113
        '
        Me.PictureBoxField113.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField113.Location = New System.Drawing.Point(30, 220)
        Me.PictureBoxField113.Name = "PictureBoxField113"
        Me.PictureBoxField113.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField113.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField113.TabIndex = 1953
        Me.PictureBoxField113.TabStop = False
        '
        'PictureBoxField114
        '
        Me.PictureBoxField114.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField114.Location = New System.Drawing.Point(30, 230)
        Me.PictureBoxField114.Name = "PictureBoxField114"
        Me.PictureBoxField114.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField114.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField114.TabIndex = 1954
        Me.PictureBoxField114.TabStop = False
        '
        'PictureBoxField115
        '
        Me.PictureBoxField115.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField115.Location = New System.Drawing.Point(30, 240)
        Me.PictureBoxField115.Name = "PictureBoxField115"
        Me.PictureBoxField115.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField115.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField115.TabIndex = 1955
        Me.PictureBoxField115.TabStop = False
        '
        'PictureBoxField116
        '
        Me.PictureBoxField116.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField116.Location = New System.Drawing.Point(30, 250)
        Me.PictureBoxField116.Name = "PictureBoxField116"
        Me.PictureBoxField116.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField116.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField116.TabIndex = 1956
        Me.PictureBoxField116.TabStop = False
        '
        'PictureBoxField117
        '
        Me.PictureBoxField117.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField117.Location = New System.Drawing.Point(30, 260)
        Me.PictureBoxField117.Name = "PictureBoxField117"
        Me.PictureBoxField117.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField117.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField117.TabIndex = 1957
        Me.PictureBoxField117.TabStop = False
        '
        'PictureBoxField118
        '
        Me.PictureBoxField118.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField118.Location = New System.Drawing.Point(30, 270)
        Me.PictureBoxField118.Name = "PictureBoxField118"
        Me.PictureBoxField118.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField118.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField118.TabIndex = 1958
        Me.PictureBoxField118.TabStop = False
        '
        'PictureBoxField119
        '
        Me.PictureBoxField119.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField119.Location = New System.Drawing.Point(30, 280)
        Me.PictureBoxField119.Name = "PictureBoxField119"
        Me.PictureBoxField119.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField119.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField119.TabIndex = 1959
        Me.PictureBoxField119.TabStop = False
        '
        'PictureBoxField120
        '
        Me.PictureBoxField120.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField120.Location = New System.Drawing.Point(30, 290)
        Me.PictureBoxField120.Name = "PictureBoxField120"
        Me.PictureBoxField120.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField120.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField120.TabIndex = 1960
        Me.PictureBoxField120.TabStop = False
        '
        'PictureBoxField121
        '
        Me.PictureBoxField121.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField121.Location = New System.Drawing.Point(40, 0)
        Me.PictureBoxField121.Name = "PictureBoxField121"
        Me.PictureBoxField121.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField121.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField121.TabIndex = 1961
        Me.PictureBoxField121.TabStop = False
        '
        'PictureBoxField122
        '
        Me.PictureBoxField122.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField122.Location = New System.Drawing.Point(40, 10)
        Me.PictureBoxField122.Name = "PictureBoxField122"
        Me.PictureBoxField122.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField122.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField122.TabIndex = 1962
        Me.PictureBoxField122.TabStop = False
        '
        'PictureBoxField123
        '
        Me.PictureBoxField123.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField123.Location = New System.Drawing.Point(40, 20)
        Me.PictureBoxField123.Name = "PictureBoxField123"
        Me.PictureBoxField123.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField123.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField123.TabIndex = 1963
        Me.PictureBoxField123.TabStop = False
        '
        'PictureBoxField124
        '
        Me.PictureBoxField124.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField124.Location = New System.Drawing.Point(40, 30)
        Me.PictureBoxField124.Name = "PictureBoxField124"
        Me.PictureBoxField124.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField124.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField124.TabIndex = 1964
        Me.PictureBoxField124.TabStop = False
        '
        'PictureBoxField125
        '
        Me.PictureBoxField125.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField125.Location = New System.Drawing.Point(40, 40)
        Me.PictureBoxField125.Name = "PictureBoxField125"
        Me.PictureBoxField125.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField125.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField125.TabIndex = 1965
        Me.PictureBoxField125.TabStop = False
        '
        'PictureBoxField126
        '
        Me.PictureBoxField126.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField126.Location = New System.Drawing.Point(40, 50)
        Me.PictureBoxField126.Name = "PictureBoxField126"
        Me.PictureBoxField126.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField126.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField126.TabIndex = 1966
        Me.PictureBoxField126.TabStop = False
        '
        'PictureBoxField127
        '
        Me.PictureBoxField127.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField127.Location = New System.Drawing.Point(40, 60)
        Me.PictureBoxField127.Name = "PictureBoxField127"
        Me.PictureBoxField127.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField127.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField127.TabIndex = 1967
        Me.PictureBoxField127.TabStop = False
        '
        'PictureBoxField128
        '
        Me.PictureBoxField128.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField128.Location = New System.Drawing.Point(40, 70)
        Me.PictureBoxField128.Name = "PictureBoxField128"
        Me.PictureBoxField128.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField128.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField128.TabIndex = 1968
        Me.PictureBoxField128.TabStop = False
        '
        'PictureBoxField129
        '
        Me.PictureBoxField129.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField129.Location = New System.Drawing.Point(40, 80)
        Me.PictureBoxField129.Name = "PictureBoxField129"
        Me.PictureBoxField129.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField129.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField129.TabIndex = 1969
        Me.PictureBoxField129.TabStop = False
        '
        'PictureBoxField130
        '
        Me.PictureBoxField130.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField130.Location = New System.Drawing.Point(40, 90)
        Me.PictureBoxField130.Name = "PictureBoxField130"
        Me.PictureBoxField130.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField130.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField130.TabIndex = 1970
        Me.PictureBoxField130.TabStop = False
        '
        'PictureBoxField131
        '
        Me.PictureBoxField131.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField131.Location = New System.Drawing.Point(40, 100)
        Me.PictureBoxField131.Name = "PictureBoxField131"
        Me.PictureBoxField131.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField131.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField131.TabIndex = 1971
        Me.PictureBoxField131.TabStop = False
        '
        'PictureBoxField132
        '
        Me.PictureBoxField132.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField132.Location = New System.Drawing.Point(40, 110)
        Me.PictureBoxField132.Name = "PictureBoxField132"
        Me.PictureBoxField132.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField132.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField132.TabIndex = 1972
        Me.PictureBoxField132.TabStop = False
        '
        'PictureBoxField133
        '
        Me.PictureBoxField133.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField133.Location = New System.Drawing.Point(40, 120)
        Me.PictureBoxField133.Name = "PictureBoxField133"
        Me.PictureBoxField133.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField133.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField133.TabIndex = 1973
        Me.PictureBoxField133.TabStop = False
        '
        'PictureBoxField134
        '
        Me.PictureBoxField134.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField134.Location = New System.Drawing.Point(40, 130)
        Me.PictureBoxField134.Name = "PictureBoxField134"
        Me.PictureBoxField134.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField134.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField134.TabIndex = 1974
        Me.PictureBoxField134.TabStop = False
        '
        'PictureBoxField135
        '
        Me.PictureBoxField135.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField135.Location = New System.Drawing.Point(40, 140)
        Me.PictureBoxField135.Name = "PictureBoxField135"
        Me.PictureBoxField135.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField135.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField135.TabIndex = 1975
        Me.PictureBoxField135.TabStop = False
        '
        'PictureBoxField136
        '
        Me.PictureBoxField136.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField136.Location = New System.Drawing.Point(40, 150)
        Me.PictureBoxField136.Name = "PictureBoxField136"
        Me.PictureBoxField136.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField136.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField136.TabIndex = 1976
        Me.PictureBoxField136.TabStop = False
        '
        'PictureBoxField137
        '
        Me.PictureBoxField137.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField137.Location = New System.Drawing.Point(40, 160)
        Me.PictureBoxField137.Name = "PictureBoxField137"
        Me.PictureBoxField137.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField137.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField137.TabIndex = 1977
        Me.PictureBoxField137.TabStop = False
        '
        'PictureBoxField138
        '
        Me.PictureBoxField138.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField138.Location = New System.Drawing.Point(40, 170)
        Me.PictureBoxField138.Name = "PictureBoxField138"
        Me.PictureBoxField138.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField138.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField138.TabIndex = 1978
        Me.PictureBoxField138.TabStop = False
        '
        'PictureBoxField139
        '
        Me.PictureBoxField139.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField139.Location = New System.Drawing.Point(40, 180)
        Me.PictureBoxField139.Name = "PictureBoxField139"
        Me.PictureBoxField139.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField139.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField139.TabIndex = 1979
        Me.PictureBoxField139.TabStop = False
        '
        'PictureBoxField140
        '
        Me.PictureBoxField140.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField140.Location = New System.Drawing.Point(40, 190)
        Me.PictureBoxField140.Name = "PictureBoxField140"
        Me.PictureBoxField140.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField140.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField140.TabIndex = 1980
        Me.PictureBoxField140.TabStop = False
        '
        'PictureBoxField141
        '
        Me.PictureBoxField141.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField141.Location = New System.Drawing.Point(40, 200)
        Me.PictureBoxField141.Name = "PictureBoxField141"
        Me.PictureBoxField141.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField141.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField141.TabIndex = 1981
        Me.PictureBoxField141.TabStop = False
        '
        'PictureBoxField142
        '
        Me.PictureBoxField142.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField142.Location = New System.Drawing.Point(40, 210)
        Me.PictureBoxField142.Name = "PictureBoxField142"
        Me.PictureBoxField142.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField142.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField142.TabIndex = 1982
        Me.PictureBoxField142.TabStop = False
        '
        'PictureBoxField143
        '
        Me.PictureBoxField143.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField143.Location = New System.Drawing.Point(40, 220)
        Me.PictureBoxField143.Name = "PictureBoxField143"
        Me.PictureBoxField143.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField143.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField143.TabIndex = 1983
        Me.PictureBoxField143.TabStop = False
        '
        'PictureBoxField144
        '
        Me.PictureBoxField144.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField144.Location = New System.Drawing.Point(40, 230)
        Me.PictureBoxField144.Name = "PictureBoxField144"
        Me.PictureBoxField144.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField144.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField144.TabIndex = 1984
        Me.PictureBoxField144.TabStop = False
        '
        'PictureBoxField145
        '
        Me.PictureBoxField145.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField145.Location = New System.Drawing.Point(40, 240)
        Me.PictureBoxField145.Name = "PictureBoxField145"
        Me.PictureBoxField145.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField145.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField145.TabIndex = 1985
        Me.PictureBoxField145.TabStop = False
        '
        'PictureBoxField146
        '
        Me.PictureBoxField146.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField146.Location = New System.Drawing.Point(40, 250)
        Me.PictureBoxField146.Name = "PictureBoxField146"
        Me.PictureBoxField146.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField146.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField146.TabIndex = 1986
        Me.PictureBoxField146.TabStop = False
        '
        'PictureBoxField147
        '
        Me.PictureBoxField147.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField147.Location = New System.Drawing.Point(40, 260)
        Me.PictureBoxField147.Name = "PictureBoxField147"
        Me.PictureBoxField147.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField147.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField147.TabIndex = 1987
        Me.PictureBoxField147.TabStop = False
        '
        'PictureBoxField148
        '
        Me.PictureBoxField148.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField148.Location = New System.Drawing.Point(40, 270)
        Me.PictureBoxField148.Name = "PictureBoxField148"
        Me.PictureBoxField148.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField148.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField148.TabIndex = 1988
        Me.PictureBoxField148.TabStop = False
        '
        'PictureBoxField149
        '
        Me.PictureBoxField149.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField149.Location = New System.Drawing.Point(40, 280)
        Me.PictureBoxField149.Name = "PictureBoxField149"
        Me.PictureBoxField149.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField149.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField149.TabIndex = 1989
        Me.PictureBoxField149.TabStop = False
        '
        'PictureBoxField150
        '
        Me.PictureBoxField150.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField150.Location = New System.Drawing.Point(40, 290)
        Me.PictureBoxField150.Name = "PictureBoxField150"
        Me.PictureBoxField150.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField150.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField150.TabIndex = 1990
        Me.PictureBoxField150.TabStop = False
        '
        'PictureBoxField151
        '
        Me.PictureBoxField151.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField151.Location = New System.Drawing.Point(50, 0)
        Me.PictureBoxField151.Name = "PictureBoxField151"
        Me.PictureBoxField151.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField151.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField151.TabIndex = 1991
        Me.PictureBoxField151.TabStop = False
        '
        'PictureBoxField152
        '
        Me.PictureBoxField152.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField152.Location = New System.Drawing.Point(50, 10)
        Me.PictureBoxField152.Name = "PictureBoxField152"
        Me.PictureBoxField152.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField152.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField152.TabIndex = 1992
        Me.PictureBoxField152.TabStop = False
        '
        'PictureBoxField153
        '
        Me.PictureBoxField153.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField153.Location = New System.Drawing.Point(50, 20)
        Me.PictureBoxField153.Name = "PictureBoxField153"
        Me.PictureBoxField153.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField153.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField153.TabIndex = 1993
        Me.PictureBoxField153.TabStop = False
        '
        'PictureBoxField154
        '
        Me.PictureBoxField154.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField154.Location = New System.Drawing.Point(50, 30)
        Me.PictureBoxField154.Name = "PictureBoxField154"
        Me.PictureBoxField154.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField154.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField154.TabIndex = 1994
        Me.PictureBoxField154.TabStop = False
        '
        'PictureBoxField155
        '
        Me.PictureBoxField155.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField155.Location = New System.Drawing.Point(50, 40)
        Me.PictureBoxField155.Name = "PictureBoxField155"
        Me.PictureBoxField155.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField155.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField155.TabIndex = 1995
        Me.PictureBoxField155.TabStop = False
        '
        'PictureBoxField156
        '
        Me.PictureBoxField156.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField156.Location = New System.Drawing.Point(50, 50)
        Me.PictureBoxField156.Name = "PictureBoxField156"
        Me.PictureBoxField156.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField156.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField156.TabIndex = 1996
        Me.PictureBoxField156.TabStop = False
        '
        'PictureBoxField157
        '
        Me.PictureBoxField157.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField157.Location = New System.Drawing.Point(50, 60)
        Me.PictureBoxField157.Name = "PictureBoxField157"
        Me.PictureBoxField157.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField157.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField157.TabIndex = 1997
        Me.PictureBoxField157.TabStop = False
        '
        'PictureBoxField158
        '
        Me.PictureBoxField158.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField158.Location = New System.Drawing.Point(50, 70)
        Me.PictureBoxField158.Name = "PictureBoxField158"
        Me.PictureBoxField158.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField158.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField158.TabIndex = 1998
        Me.PictureBoxField158.TabStop = False
        '
        'PictureBoxField159
        '
        Me.PictureBoxField159.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField159.Location = New System.Drawing.Point(50, 80)
        Me.PictureBoxField159.Name = "PictureBoxField159"
        Me.PictureBoxField159.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField159.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField159.TabIndex = 1999
        Me.PictureBoxField159.TabStop = False
        '
        'PictureBoxField160
        '
        Me.PictureBoxField160.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField160.Location = New System.Drawing.Point(50, 90)
        Me.PictureBoxField160.Name = "PictureBoxField160"
        Me.PictureBoxField160.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField160.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField160.TabIndex = 2000
        Me.PictureBoxField160.TabStop = False
        '
        'PictureBoxField161
        '
        Me.PictureBoxField161.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField161.Location = New System.Drawing.Point(50, 100)
        Me.PictureBoxField161.Name = "PictureBoxField161"
        Me.PictureBoxField161.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField161.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField161.TabIndex = 2001
        Me.PictureBoxField161.TabStop = False
        '
        'PictureBoxField162
        '
        Me.PictureBoxField162.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField162.Location = New System.Drawing.Point(50, 110)
        Me.PictureBoxField162.Name = "PictureBoxField162"
        Me.PictureBoxField162.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField162.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField162.TabIndex = 2002
        Me.PictureBoxField162.TabStop = False
        '
        'PictureBoxField163
        '
        Me.PictureBoxField163.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField163.Location = New System.Drawing.Point(50, 120)
        Me.PictureBoxField163.Name = "PictureBoxField163"
        Me.PictureBoxField163.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField163.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField163.TabIndex = 2003
        Me.PictureBoxField163.TabStop = False
        '
        'PictureBoxField164
        '
        Me.PictureBoxField164.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField164.Location = New System.Drawing.Point(50, 130)
        Me.PictureBoxField164.Name = "PictureBoxField164"
        Me.PictureBoxField164.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField164.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField164.TabIndex = 2004
        Me.PictureBoxField164.TabStop = False
        '
        'PictureBoxField165
        '
        Me.PictureBoxField165.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField165.Location = New System.Drawing.Point(50, 140)
        Me.PictureBoxField165.Name = "PictureBoxField165"
        Me.PictureBoxField165.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField165.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField165.TabIndex = 2005
        Me.PictureBoxField165.TabStop = False
        '
        'PictureBoxField166
        '
        Me.PictureBoxField166.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField166.Location = New System.Drawing.Point(50, 150)
        Me.PictureBoxField166.Name = "PictureBoxField166"
        Me.PictureBoxField166.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField166.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField166.TabIndex = 2006
        Me.PictureBoxField166.TabStop = False
        '
        'PictureBoxField167
        '
        Me.PictureBoxField167.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField167.Location = New System.Drawing.Point(50, 160)
        Me.PictureBoxField167.Name = "PictureBoxField167"
        Me.PictureBoxField167.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField167.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField167.TabIndex = 2007
        Me.PictureBoxField167.TabStop = False
        '
        'PictureBoxField168
        '
        Me.PictureBoxField168.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField168.Location = New System.Drawing.Point(50, 170)
        Me.PictureBoxField168.Name = "PictureBoxField168"
        Me.PictureBoxField168.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField168.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField168.TabIndex = 2008
        Me.PictureBoxField168.TabStop = False
        '
        'PictureBoxField169
        '
        Me.PictureBoxField169.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField169.Location = New System.Drawing.Point(50, 180)
        Me.PictureBoxField169.Name = "PictureBoxField169"
        Me.PictureBoxField169.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField169.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField169.TabIndex = 2009
        Me.PictureBoxField169.TabStop = False
        '
        'PictureBoxField170
        '
        Me.PictureBoxField170.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField170.Location = New System.Drawing.Point(50, 190)
        Me.PictureBoxField170.Name = "PictureBoxField170"
        Me.PictureBoxField170.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField170.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField170.TabIndex = 2010
        Me.PictureBoxField170.TabStop = False
        '
        'PictureBoxField171
        '
        Me.PictureBoxField171.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField171.Location = New System.Drawing.Point(50, 200)
        Me.PictureBoxField171.Name = "PictureBoxField171"
        Me.PictureBoxField171.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField171.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField171.TabIndex = 2011
        Me.PictureBoxField171.TabStop = False
        '
        'PictureBoxField172
        '
        Me.PictureBoxField172.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField172.Location = New System.Drawing.Point(50, 210)
        Me.PictureBoxField172.Name = "PictureBoxField172"
        Me.PictureBoxField172.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField172.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField172.TabIndex = 2012
        Me.PictureBoxField172.TabStop = False
        '
        'PictureBoxField173
        '
        Me.PictureBoxField173.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField173.Location = New System.Drawing.Point(50, 220)
        Me.PictureBoxField173.Name = "PictureBoxField173"
        Me.PictureBoxField173.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField173.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField173.TabIndex = 2013
        Me.PictureBoxField173.TabStop = False
        '
        'PictureBoxField174
        '
        Me.PictureBoxField174.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField174.Location = New System.Drawing.Point(50, 230)
        Me.PictureBoxField174.Name = "PictureBoxField174"
        Me.PictureBoxField174.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField174.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField174.TabIndex = 2014
        Me.PictureBoxField174.TabStop = False
        '
        'PictureBoxField175
        '
        Me.PictureBoxField175.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField175.Location = New System.Drawing.Point(50, 240)
        Me.PictureBoxField175.Name = "PictureBoxField175"
        Me.PictureBoxField175.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField175.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField175.TabIndex = 2015
        Me.PictureBoxField175.TabStop = False
        '
        'PictureBoxField176
        '
        Me.PictureBoxField176.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField176.Location = New System.Drawing.Point(50, 250)
        Me.PictureBoxField176.Name = "PictureBoxField176"
        Me.PictureBoxField176.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField176.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField176.TabIndex = 2016
        Me.PictureBoxField176.TabStop = False
        '
        'PictureBoxField177
        '
        Me.PictureBoxField177.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField177.Location = New System.Drawing.Point(50, 260)
        Me.PictureBoxField177.Name = "PictureBoxField177"
        Me.PictureBoxField177.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField177.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField177.TabIndex = 2017
        Me.PictureBoxField177.TabStop = False
        '
        'PictureBoxField178
        '
        Me.PictureBoxField178.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField178.Location = New System.Drawing.Point(50, 270)
        Me.PictureBoxField178.Name = "PictureBoxField178"
        Me.PictureBoxField178.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField178.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField178.TabIndex = 2018
        Me.PictureBoxField178.TabStop = False
        '
        'PictureBoxField179
        '
        Me.PictureBoxField179.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField179.Location = New System.Drawing.Point(50, 280)
        Me.PictureBoxField179.Name = "PictureBoxField179"
        Me.PictureBoxField179.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField179.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField179.TabIndex = 2019
        Me.PictureBoxField179.TabStop = False
        '
        'PictureBoxField180
        '
        Me.PictureBoxField180.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField180.Location = New System.Drawing.Point(50, 290)
        Me.PictureBoxField180.Name = "PictureBoxField180"
        Me.PictureBoxField180.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField180.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField180.TabIndex = 2020
        Me.PictureBoxField180.TabStop = False
        '
        'PictureBoxField181
        '
        Me.PictureBoxField181.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField181.Location = New System.Drawing.Point(60, 0)
        Me.PictureBoxField181.Name = "PictureBoxField181"
        Me.PictureBoxField181.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField181.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField181.TabIndex = 2021
    End Sub

End Class
