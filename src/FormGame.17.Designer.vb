Partial Class FormGame
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.PictureBoxField1135.Location = New System.Drawing.Point(370, 240)
        Me.PictureBoxField1135.Name = "PictureBoxField1135"
        Me.PictureBoxField1135.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1135.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1135.TabIndex = 2975
        Me.PictureBoxField1135.TabStop = False
        '
        'PictureBoxField1136
        '
        Me.PictureBoxField1136.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1136.Location = New System.Drawing.Point(370, 250)
        Me.PictureBoxField1136.Name = "PictureBoxField1136"
        Me.PictureBoxField1136.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1136.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1136.TabIndex = 2976
        Me.PictureBoxField1136.TabStop = False
        '
        'PictureBoxField1137
        '
        Me.PictureBoxField1137.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1137.Location = New System.Drawing.Point(370, 260)
        Me.PictureBoxField1137.Name = "PictureBoxField1137"
        Me.PictureBoxField1137.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1137.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1137.TabIndex = 2977
        Me.PictureBoxField1137.TabStop = False
        '
        'PictureBoxField1138
        '
        Me.PictureBoxField1138.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1138.Location = New System.Drawing.Point(370, 270)
        Me.PictureBoxField1138.Name = "PictureBoxField1138"
        Me.PictureBoxField1138.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1138.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1138.TabIndex = 2978
        Me.PictureBoxField1138.TabStop = False
        '
        'PictureBoxField1139
        '
        Me.PictureBoxField1139.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1139.Location = New System.Drawing.Point(370, 280)
        Me.PictureBoxField1139.Name = "PictureBoxField1139"
        Me.PictureBoxField1139.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1139.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1139.TabIndex = 2979
        Me.PictureBoxField1139.TabStop = False
        '
        'PictureBoxField1140
        '
        Me.PictureBoxField1140.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1140.Location = New System.Drawing.Point(370, 290)
        Me.PictureBoxField1140.Name = "PictureBoxField1140"
        Me.PictureBoxField1140.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1140.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1140.TabIndex = 2980
        Me.PictureBoxField1140.TabStop = False
        '
        'PictureBoxField1141
        '
        Me.PictureBoxField1141.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1141.Location = New System.Drawing.Point(380, 0)
        Me.PictureBoxField1141.Name = "PictureBoxField1141"
        Me.PictureBoxField1141.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1141.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1141.TabIndex = 2981
        Me.PictureBoxField1141.TabStop = False
        '
        'PictureBoxField1142
        '
        Me.PictureBoxField1142.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1142.Location = New System.Drawing.Point(380, 10)
        Me.PictureBoxField1142.Name = "PictureBoxField1142"
        Me.PictureBoxField1142.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1142.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1142.TabIndex = 2982
        Me.PictureBoxField1142.TabStop = False
        '
        'PictureBoxField1143
        '
        Me.PictureBoxField1143.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1143.Location = New System.Drawing.Point(380, 20)
        Me.PictureBoxField1143.Name = "PictureBoxField1143"
        Me.PictureBoxField1143.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1143.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1143.TabIndex = 2983
        Me.PictureBoxField1143.TabStop = False
        '
        'PictureBoxField1144
        '
        Me.PictureBoxField1144.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1144.Location = New System.Drawing.Point(380, 30)
        Me.PictureBoxField1144.Name = "PictureBoxField1144"
        Me.PictureBoxField1144.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1144.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1144.TabIndex = 2984
        Me.PictureBoxField1144.TabStop = False
        '
        'PictureBoxField1145
        '
        Me.PictureBoxField1145.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1145.Location = New System.Drawing.Point(380, 40)
        Me.PictureBoxField1145.Name = "PictureBoxField1145"
        Me.PictureBoxField1145.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1145.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1145.TabIndex = 2985
        Me.PictureBoxField1145.TabStop = False
        '
        'PictureBoxField1146
        '
        Me.PictureBoxField1146.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1146.Location = New System.Drawing.Point(380, 50)
        Me.PictureBoxField1146.Name = "PictureBoxField1146"
        Me.PictureBoxField1146.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1146.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1146.TabIndex = 2986
        Me.PictureBoxField1146.TabStop = False
        '
        'PictureBoxField1147
        '
        Me.PictureBoxField1147.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1147.Location = New System.Drawing.Point(380, 60)
        Me.PictureBoxField1147.Name = "PictureBoxField1147"
        Me.PictureBoxField1147.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1147.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1147.TabIndex = 2987
        Me.PictureBoxField1147.TabStop = False
        '
        'PictureBoxField1148
        '
        Me.PictureBoxField1148.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1148.Location = New System.Drawing.Point(380, 70)
        Me.PictureBoxField1148.Name = "PictureBoxField1148"
        Me.PictureBoxField1148.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1148.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1148.TabIndex = 2988
        Me.PictureBoxField1148.TabStop = False
        '
        'PictureBoxField1149
        '
        Me.PictureBoxField1149.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1149.Location = New System.Drawing.Point(380, 80)
        Me.PictureBoxField1149.Name = "PictureBoxField1149"
        Me.PictureBoxField1149.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1149.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1149.TabIndex = 2989
        Me.PictureBoxField1149.TabStop = False
        '
        'PictureBoxField1150
        '
        Me.PictureBoxField1150.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1150.Location = New System.Drawing.Point(380, 90)
        Me.PictureBoxField1150.Name = "PictureBoxField1150"
        Me.PictureBoxField1150.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1150.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1150.TabIndex = 2990
        Me.PictureBoxField1150.TabStop = False
        '
        'PictureBoxField1151
        '
        Me.PictureBoxField1151.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1151.Location = New System.Drawing.Point(380, 100)
        Me.PictureBoxField1151.Name = "PictureBoxField1151"
        Me.PictureBoxField1151.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1151.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1151.TabIndex = 2991
        Me.PictureBoxField1151.TabStop = False
        '
        'PictureBoxField1152
        '
        Me.PictureBoxField1152.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1152.Location = New System.Drawing.Point(380, 110)
        Me.PictureBoxField1152.Name = "PictureBoxField1152"
        Me.PictureBoxField1152.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1152.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1152.TabIndex = 2992
        Me.PictureBoxField1152.TabStop = False
        '
        'PictureBoxField1153
        '
        Me.PictureBoxField1153.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1153.Location = New System.Drawing.Point(380, 120)
        Me.PictureBoxField1153.Name = "PictureBoxField1153"
        Me.PictureBoxField1153.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1153.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1153.TabIndex = 2993
        Me.PictureBoxField1153.TabStop = False
        '
        'PictureBoxField1154
        '
        Me.PictureBoxField1154.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1154.Location = New System.Drawing.Point(380, 130)
        Me.PictureBoxField1154.Name = "PictureBoxField1154"
        Me.PictureBoxField1154.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1154.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1154.TabIndex = 2994
        Me.PictureBoxField1154.TabStop = False
        '
        'PictureBoxField1155
        '
        Me.PictureBoxField1155.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1155.Location = New System.Drawing.Point(380, 140)
        Me.PictureBoxField1155.Name = "PictureBoxField1155"
        Me.PictureBoxField1155.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1155.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1155.TabIndex = 2995
        Me.PictureBoxField1155.TabStop = False
        '
        'PictureBoxField1156
        '
        Me.PictureBoxField1156.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1156.Location = New System.Drawing.Point(380, 150)
        Me.PictureBoxField1156.Name = "PictureBoxField1156"
        Me.PictureBoxField1156.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1156.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1156.TabIndex = 2996
        Me.PictureBoxField1156.TabStop = False
        '
        'PictureBoxField1157
        '
        Me.PictureBoxField1157.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1157.Location = New System.Drawing.Point(380, 160)
        Me.PictureBoxField1157.Name = "PictureBoxField1157"
        Me.PictureBoxField1157.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1157.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1157.TabIndex = 2997
        Me.PictureBoxField1157.TabStop = False
        '
        'PictureBoxField1158
        '
        Me.PictureBoxField1158.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1158.Location = New System.Drawing.Point(380, 170)
        Me.PictureBoxField1158.Name = "PictureBoxField1158"
        Me.PictureBoxField1158.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1158.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1158.TabIndex = 2998
        Me.PictureBoxField1158.TabStop = False
        '
        'PictureBoxField1159
        '
        Me.PictureBoxField1159.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1159.Location = New System.Drawing.Point(380, 180)
        Me.PictureBoxField1159.Name = "PictureBoxField1159"
        Me.PictureBoxField1159.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1159.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1159.TabIndex = 2999
        Me.PictureBoxField1159.TabStop = False
        '
        'PictureBoxField1160
        '
        Me.PictureBoxField1160.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1160.Location = New System.Drawing.Point(380, 190)
        Me.PictureBoxField1160.Name = "PictureBoxField1160"
        Me.PictureBoxField1160.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1160.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1160.TabIndex = 3000
        Me.PictureBoxField1160.TabStop = False
        '
        'PictureBoxField1161
        '
        Me.PictureBoxField1161.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1161.Location = New System.Drawing.Point(380, 200)
        Me.PictureBoxField1161.Name = "PictureBoxField1161"
        Me.PictureBoxField1161.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1161.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1161.TabIndex = 3001
        Me.PictureBoxField1161.TabStop = False
        '
        'PictureBoxField1162
        '
        Me.PictureBoxField1162.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1162.Location = New System.Drawing.Point(380, 210)
        Me.PictureBoxField1162.Name = "PictureBoxField1162"
        Me.PictureBoxField1162.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1162.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1162.TabIndex = 3002
        Me.PictureBoxField1162.TabStop = False
        '
        'PictureBoxField1163
        '
        Me.PictureBoxField1163.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1163.Location = New System.Drawing.Point(380, 220)
        Me.PictureBoxField1163.Name = "PictureBoxField1163"
        Me.PictureBoxField1163.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1163.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1163.TabIndex = 3003
        Me.PictureBoxField1163.TabStop = False
        '
        'PictureBoxField1164
        '
        Me.PictureBoxField1164.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1164.Location = New System.Drawing.Point(380, 230)
        Me.PictureBoxField1164.Name = "PictureBoxField1164"
        Me.PictureBoxField1164.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1164.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1164.TabIndex = 3004
        Me.PictureBoxField1164.TabStop = False
        '
        'PictureBoxField1165
        '
        Me.PictureBoxField1165.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1165.Location = New System.Drawing.Point(380, 240)
        Me.PictureBoxField1165.Name = "PictureBoxField1165"
        Me.PictureBoxField1165.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1165.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1165.TabIndex = 3005
        Me.PictureBoxField1165.TabStop = False
        '
        'PictureBoxField1166
        '
        Me.PictureBoxField1166.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1166.Location = New System.Drawing.Point(380, 250)
        Me.PictureBoxField1166.Name = "PictureBoxField1166"
        Me.PictureBoxField1166.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1166.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1166.TabIndex = 3006
        Me.PictureBoxField1166.TabStop = False
        '
        'PictureBoxField1167
        '
        Me.PictureBoxField1167.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1167.Location = New System.Drawing.Point(380, 260)
        Me.PictureBoxField1167.Name = "PictureBoxField1167"
        Me.PictureBoxField1167.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1167.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1167.TabIndex = 3007
        Me.PictureBoxField1167.TabStop = False
        '
        'PictureBoxField1168
        '
        Me.PictureBoxField1168.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1168.Location = New System.Drawing.Point(380, 270)
        Me.PictureBoxField1168.Name = "PictureBoxField1168"
        Me.PictureBoxField1168.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1168.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1168.TabIndex = 3008
        Me.PictureBoxField1168.TabStop = False
        '
        'PictureBoxField1169
        '
        Me.PictureBoxField1169.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1169.Location = New System.Drawing.Point(380, 280)
        Me.PictureBoxField1169.Name = "PictureBoxField1169"
        Me.PictureBoxField1169.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1169.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1169.TabIndex = 3009
        Me.PictureBoxField1169.TabStop = False
        '
        'PictureBoxField1170
        '
        Me.PictureBoxField1170.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1170.Location = New System.Drawing.Point(380, 290)
        Me.PictureBoxField1170.Name = "PictureBoxField1170"
        Me.PictureBoxField1170.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1170.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1170.TabIndex = 3010
        Me.PictureBoxField1170.TabStop = False
        '
        'PictureBoxField1171
        '
        Me.PictureBoxField1171.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1171.Location = New System.Drawing.Point(390, 0)
        Me.PictureBoxField1171.Name = "PictureBoxField1171"
        Me.PictureBoxField1171.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1171.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1171.TabIndex = 3011
        Me.PictureBoxField1171.TabStop = False
        '
        'PictureBoxField1172
        '
        Me.PictureBoxField1172.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1172.Location = New System.Drawing.Point(390, 10)
        Me.PictureBoxField1172.Name = "PictureBoxField1172"
        Me.PictureBoxField1172.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1172.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1172.TabIndex = 3012
        Me.PictureBoxField1172.TabStop = False
        '
        'PictureBoxField1173
        '
        Me.PictureBoxField1173.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1173.Location = New System.Drawing.Point(390, 20)
        Me.PictureBoxField1173.Name = "PictureBoxField1173"
        Me.PictureBoxField1173.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1173.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1173.TabIndex = 3013
        Me.PictureBoxField1173.TabStop = False
        '
        'PictureBoxField1174
        '
        Me.PictureBoxField1174.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1174.Location = New System.Drawing.Point(390, 30)
        Me.PictureBoxField1174.Name = "PictureBoxField1174"
        Me.PictureBoxField1174.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1174.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1174.TabIndex = 3014
        Me.PictureBoxField1174.TabStop = False
        '
        'PictureBoxField1175
        '
        Me.PictureBoxField1175.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1175.Location = New System.Drawing.Point(390, 40)
        Me.PictureBoxField1175.Name = "PictureBoxField1175"
        Me.PictureBoxField1175.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1175.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1175.TabIndex = 3015
        Me.PictureBoxField1175.TabStop = False
        '
        'PictureBoxField1176
        '
        Me.PictureBoxField1176.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1176.Location = New System.Drawing.Point(390, 50)
        Me.PictureBoxField1176.Name = "PictureBoxField1176"
        Me.PictureBoxField1176.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1176.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1176.TabIndex = 3016
        Me.PictureBoxField1176.TabStop = False
        '
        'PictureBoxField1177
        '
        Me.PictureBoxField1177.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1177.Location = New System.Drawing.Point(390, 60)
        Me.PictureBoxField1177.Name = "PictureBoxField1177"
        Me.PictureBoxField1177.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1177.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1177.TabIndex = 3017
        Me.PictureBoxField1177.TabStop = False
        '
        'PictureBoxField1178
        '
        Me.PictureBoxField1178.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1178.Location = New System.Drawing.Point(390, 70)
        Me.PictureBoxField1178.Name = "PictureBoxField1178"
        Me.PictureBoxField1178.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1178.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1178.TabIndex = 3018
        Me.PictureBoxField1178.TabStop = False
        '
        'PictureBoxField1179
        '
        Me.PictureBoxField1179.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1179.Location = New System.Drawing.Point(390, 80)
        Me.PictureBoxField1179.Name = "PictureBoxField1179"
        Me.PictureBoxField1179.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1179.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1179.TabIndex = 3019
        Me.PictureBoxField1179.TabStop = False
        '
        'PictureBoxField1180
        '
        Me.PictureBoxField1180.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1180.Location = New System.Drawing.Point(390, 90)
        Me.PictureBoxField1180.Name = "PictureBoxField1180"
        Me.PictureBoxField1180.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1180.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1180.TabIndex = 3020
        Me.PictureBoxField1180.TabStop = False
        '
        'PictureBoxField1181
        '
        Me.PictureBoxField1181.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1181.Location = New System.Drawing.Point(390, 100)
        Me.PictureBoxField1181.Name = "PictureBoxField1181"
        Me.PictureBoxField1181.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1181.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1181.TabIndex = 3021
        Me.PictureBoxField1181.TabStop = False
        '
        'PictureBoxField1182
        '
        Me.PictureBoxField1182.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1182.Location = New System.Drawing.Point(390, 110)
        Me.PictureBoxField1182.Name = "PictureBoxField1182"
        Me.PictureBoxField1182.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1182.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1182.TabIndex = 3022
        Me.PictureBoxField1182.TabStop = False
        '
        'PictureBoxField1183
        '
        Me.PictureBoxField1183.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1183.Location = New System.Drawing.Point(390, 120)
        Me.PictureBoxField1183.Name = "PictureBoxField1183"
        Me.PictureBoxField1183.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1183.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1183.TabIndex = 3023
        Me.PictureBoxField1183.TabStop = False
        '
        'PictureBoxField1184
        '
        Me.PictureBoxField1184.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1184.Location = New System.Drawing.Point(390, 130)
        Me.PictureBoxField1184.Name = "PictureBoxField1184"
        Me.PictureBoxField1184.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1184.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1184.TabIndex = 3024
        Me.PictureBoxField1184.TabStop = False
        '
        'PictureBoxField1185
        '
        Me.PictureBoxField1185.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1185.Location = New System.Drawing.Point(390, 140)
        Me.PictureBoxField1185.Name = "PictureBoxField1185"
        Me.PictureBoxField1185.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1185.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1185.TabIndex = 3025
        Me.PictureBoxField1185.TabStop = False
        '
        'PictureBoxField1186
        '
        Me.PictureBoxField1186.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1186.Location = New System.Drawing.Point(390, 150)
        Me.PictureBoxField1186.Name = "PictureBoxField1186"
        Me.PictureBoxField1186.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1186.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1186.TabIndex = 3026
        Me.PictureBoxField1186.TabStop = False
        '
        'PictureBoxField1187
        '
        Me.PictureBoxField1187.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1187.Location = New System.Drawing.Point(390, 160)
        Me.PictureBoxField1187.Name = "PictureBoxField1187"
        Me.PictureBoxField1187.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1187.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1187.TabIndex = 3027
        Me.PictureBoxField1187.TabStop = False
        '
        'PictureBoxField1188
        '
        Me.PictureBoxField1188.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1188.Location = New System.Drawing.Point(390, 170)
        Me.PictureBoxField1188.Name = "PictureBoxField1188"
        Me.PictureBoxField1188.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1188.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1188.TabIndex = 3028
        Me.PictureBoxField1188.TabStop = False
        '
        'PictureBoxField1189
        '
        Me.PictureBoxField1189.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1189.Location = New System.Drawing.Point(390, 180)
        Me.PictureBoxField1189.Name = "PictureBoxField1189"
        Me.PictureBoxField1189.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1189.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1189.TabIndex = 3029
        Me.PictureBoxField1189.TabStop = False
        '
        'PictureBoxField1190
        '
        Me.PictureBoxField1190.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1190.Location = New System.Drawing.Point(390, 190)
        Me.PictureBoxField1190.Name = "PictureBoxField1190"
        Me.PictureBoxField1190.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1190.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1190.TabIndex = 3030
        Me.PictureBoxField1190.TabStop = False
        '
        'PictureBoxField1191
        '
        Me.PictureBoxField1191.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1191.Location = New System.Drawing.Point(390, 200)
        Me.PictureBoxField1191.Name = "PictureBoxField1191"
        Me.PictureBoxField1191.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1191.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1191.TabIndex = 3031
        Me.PictureBoxField1191.TabStop = False
        '
        'PictureBoxField1192
        '
        Me.PictureBoxField1192.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1192.Location = New System.Drawing.Point(390, 210)
        Me.PictureBoxField1192.Name = "PictureBoxField1192"
        Me.PictureBoxField1192.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1192.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1192.TabIndex = 3032
        Me.PictureBoxField1192.TabStop = False
        '
        'PictureBoxField1193
        '
        Me.PictureBoxField1193.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1193.Location = New System.Drawing.Point(390, 220)
        Me.PictureBoxField1193.Name = "PictureBoxField1193"
        Me.PictureBoxField1193.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1193.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1193.TabIndex = 3033
        Me.PictureBoxField1193.TabStop = False
        '
        'PictureBoxField1194
        '
        Me.PictureBoxField1194.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1194.Location = New System.Drawing.Point(390, 230)
        Me.PictureBoxField1194.Name = "PictureBoxField1194"
        Me.PictureBoxField1194.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1194.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1194.TabIndex = 3034
        Me.PictureBoxField1194.TabStop = False
        '
        'PictureBoxField1195
        '
        Me.PictureBoxField1195.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1195.Location = New System.Drawing.Point(390, 240)
        Me.PictureBoxField1195.Name = "PictureBoxField1195"
        Me.PictureBoxField1195.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1195.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1195.TabIndex = 3035
        Me.PictureBoxField1195.TabStop = False
        '
        'PictureBoxField1196
        '
        Me.PictureBoxField1196.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1196.Location = New System.Drawing.Point(390, 250)
        Me.PictureBoxField1196.Name = "PictureBoxField1196"
        Me.PictureBoxField1196.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1196.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1196.TabIndex = 3036
        Me.PictureBoxField1196.TabStop = False
        '
        'PictureBoxField1197
        '
        Me.PictureBoxField1197.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1197.Location = New System.Drawing.Point(390, 260)
        Me.PictureBoxField1197.Name = "PictureBoxField1197"
        Me.PictureBoxField1197.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1197.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1197.TabIndex = 3037
        Me.PictureBoxField1197.TabStop = False
        '
        'PictureBoxField1198
        '
        Me.PictureBoxField1198.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1198.Location = New System.Drawing.Point(390, 270)
        Me.PictureBoxField1198.Name = "PictureBoxField1198"
        Me.PictureBoxField1198.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1198.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1198.TabIndex = 3038
        Me.PictureBoxField1198.TabStop = False
        '
        'PictureBoxField1199
        '
        Me.PictureBoxField1199.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1199.Location = New System.Drawing.Point(390, 280)
        Me.PictureBoxField1199.Name = "PictureBoxField1199"
        Me.PictureBoxField1199.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1199.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1199.TabIndex = 3039
        Me.PictureBoxField1199.TabStop = False
        '
        'PictureBoxField1200
        '
        Me.PictureBoxField1200.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1200.Location = New System.Drawing.Point(390, 290)
        Me.PictureBoxField1200.Name = "PictureBoxField1200"
        Me.PictureBoxField1200.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1200.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1200.TabIndex = 3040
        Me.PictureBoxField1200.TabStop = False
        '
        'PictureBoxField1201
        '
        Me.PictureBoxField1201.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1201.Location = New System.Drawing.Point(400, 0)
        Me.PictureBoxField1201.Name = "PictureBoxField1201"
        Me.PictureBoxField1201.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1201.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1201.TabIndex = 3041
        Me.PictureBoxField1201.TabStop = False
        '
        'PictureBoxField1202
        '
        Me.PictureBoxField1202.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1202.Location = New System.Drawing.Point(400, 10)
        Me.PictureBoxField1202.Name = "PictureBoxField1202"
        Me.PictureBoxField1202.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1202.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1202.TabIndex = 3042
        Me.PictureBoxField1202.TabStop = False
        '
        'PictureBoxField1203
        '
        Me.PictureBoxField1203.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1203.Location = New System.Drawing.Point(400, 20)
        Me.PictureBoxField1203.Name = "PictureBoxField1203"
        Me.PictureBoxField1203.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1203.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1203.TabIndex = 3043
        Me.PictureBoxField1203.TabStop = False
        '
        'PictureBoxField1204
        '
        Me.PictureBoxField1204.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1204.Location = New System.Drawing.Point(400, 30)
        Me.PictureBoxField1204.Name = "PictureBoxField1204"
        Me.PictureBoxField1204.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1204.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1204.TabIndex = 3044
        Me.PictureBoxField1204.TabStop = False
        '
        'PictureBoxField1205
        '
        Me.PictureBoxField1205.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1205.Location = New System.Drawing.Point(400, 40)
        Me.PictureBoxField1205.Name = "PictureBoxField1205"
        Me.PictureBoxField1205.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1205.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1205.TabIndex = 3045
        Me.PictureBoxField1205.TabStop = False
        '
        'PictureBoxField1206
        '
        Me.PictureBoxField1206.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1206.Location = New System.Drawing.Point(400, 50)
        Me.PictureBoxField1206.Name = "PictureBoxField1206"
        Me.PictureBoxField1206.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1206.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1206.TabIndex = 3046
        Me.PictureBoxField1206.TabStop = False
        '
        'PictureBoxField1207
        '
        Me.PictureBoxField1207.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1207.Location = New System.Drawing.Point(400, 60)
        Me.PictureBoxField1207.Name = "PictureBoxField1207"
        Me.PictureBoxField1207.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1207.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1207.TabIndex = 3047
        Me.PictureBoxField1207.TabStop = False
        '
        'PictureBoxField1208
        '
        Me.PictureBoxField1208.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1208.Location = New System.Drawing.Point(400, 70)
        Me.PictureBoxField1208.Name = "PictureBoxField1208"
        Me.PictureBoxField1208.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1208.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1208.TabIndex = 3048
        Me.PictureBoxField1208.TabStop = False
        '
        'PictureBoxField1209
        '
        Me.PictureBoxField1209.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1209.Location = New System.Drawing.Point(400, 80)
        Me.PictureBoxField1209.Name = "PictureBoxField1209"
        Me.PictureBoxField1209.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1209.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1209.TabIndex = 3049
        Me.PictureBoxField1209.TabStop = False
        '
        'PictureBoxField1210
        '
        Me.PictureBoxField1210.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1210.Location = New System.Drawing.Point(400, 90)
        Me.PictureBoxField1210.Name = "PictureBoxField1210"
        Me.PictureBoxField1210.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1210.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1210.TabIndex = 3050
        Me.PictureBoxField1210.TabStop = False
        '
        'PictureBoxField1211
        '
        Me.PictureBoxField1211.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1211.Location = New System.Drawing.Point(400, 100)
        Me.PictureBoxField1211.Name = "PictureBoxField1211"
        Me.PictureBoxField1211.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1211.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1211.TabIndex = 3051
        Me.PictureBoxField1211.TabStop = False
        '
        'PictureBoxField1212
        '
        Me.PictureBoxField1212.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1212.Location = New System.Drawing.Point(400, 110)
        Me.PictureBoxField1212.Name = "PictureBoxField1212"
        Me.PictureBoxField1212.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1212.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1212.TabIndex = 3052
        Me.PictureBoxField1212.TabStop = False
        '
        'PictureBoxField1213
        '
        Me.PictureBoxField1213.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1213.Location = New System.Drawing.Point(400, 120)
        Me.PictureBoxField1213.Name = "PictureBoxField1213"
        Me.PictureBoxField1213.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1213.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1213.TabIndex = 3053
        Me.PictureBoxField1213.TabStop = False
        '
        'PictureBoxField1214
        '
        Me.PictureBoxField1214.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1214.Location = New System.Drawing.Point(400, 130)
        Me.PictureBoxField1214.Name = "PictureBoxField1214"
        Me.PictureBoxField1214.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1214.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1214.TabIndex = 3054
        Me.PictureBoxField1214.TabStop = False
        '
        'PictureBoxField1215
        '
        Me.PictureBoxField1215.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1215.Location = New System.Drawing.Point(400, 140)
        Me.PictureBoxField1215.Name = "PictureBoxField1215"
        Me.PictureBoxField1215.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1215.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1215.TabIndex = 3055
        Me.PictureBoxField1215.TabStop = False
        '
        'PictureBoxField1216
        '
        Me.PictureBoxField1216.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1216.Location = New System.Drawing.Point(400, 150)
        Me.PictureBoxField1216.Name = "PictureBoxField1216"
        Me.PictureBoxField1216.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1216.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1216.TabIndex = 3056
        Me.PictureBoxField1216.TabStop = False
        '
        'PictureBoxField1217
        '
        Me.PictureBoxField1217.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1217.Location = New System.Drawing.Point(400, 160)
        Me.PictureBoxField1217.Name = "PictureBoxField1217"
        Me.PictureBoxField1217.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1217.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1217.TabIndex = 3057
        Me.PictureBoxField1217.TabStop = False
        '
        'PictureBoxField1218
        '
        Me.PictureBoxField1218.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1218.Location = New System.Drawing.Point(400, 170)
        Me.PictureBoxField1218.Name = "PictureBoxField1218"
        Me.PictureBoxField1218.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1218.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1218.TabIndex = 3058
        Me.PictureBoxField1218.TabStop = False
        '
        'PictureBoxField1219
        '
        Me.PictureBoxField1219.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1219.Location = New System.Drawing.Point(400, 180)
        Me.PictureBoxField1219.Name = "PictureBoxField1219"
        Me.PictureBoxField1219.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1219.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1219.TabIndex = 3059
        Me.PictureBoxField1219.TabStop = False
        '
        'PictureBoxField1220
        '
        Me.PictureBoxField1220.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1220.Location = New System.Drawing.Point(400, 190)
        Me.PictureBoxField1220.Name = "PictureBoxField1220"
        Me.PictureBoxField1220.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1220.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1220.TabIndex = 3060
        Me.PictureBoxField1220.TabStop = False
        '
        'PictureBoxField1221
        '
        Me.PictureBoxField1221.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1221.Location = New System.Drawing.Point(400, 200)
        Me.PictureBoxField1221.Name = "PictureBoxField1221"
        Me.PictureBoxField1221.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1221.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1221.TabIndex = 3061
        Me.PictureBoxField1221.TabStop = False
        '
        'PictureBoxField1222
        '
        Me.PictureBoxField1222.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1222.Location = New System.Drawing.Point(400, 210)
        Me.PictureBoxField1222.Name = "PictureBoxField1222"
        Me.PictureBoxField1222.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1222.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1222.TabIndex = 3062
        Me.PictureBoxField1222.TabStop = False
        '
        'PictureBoxField1223
        '
        Me.PictureBoxField1223.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1223.Location = New System.Drawing.Point(400, 220)
        Me.PictureBoxField1223.Name = "PictureBoxField1223"
        Me.PictureBoxField1223.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1223.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1223.TabIndex = 3063
        Me.PictureBoxField1223.TabStop = False
        '
        'PictureBoxField1224
        '
        Me.PictureBoxField1224.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1224.Location = New System.Drawing.Point(400, 230)
        Me.PictureBoxField1224.Name = "PictureBoxField1224"
        Me.PictureBoxField1224.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1224.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1224.TabIndex = 3064
        Me.PictureBoxField1224.TabStop = False
        '
        'PictureBoxField1225
        '
        Me.PictureBoxField1225.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1225.Location = New System.Drawing.Point(400, 240)
        Me.PictureBoxField1225.Name = "PictureBoxField1225"
        Me.PictureBoxField1225.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1225.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1225.TabIndex = 3065
        Me.PictureBoxField1225.TabStop = False
        '
        'PictureBoxField1226
        '
        Me.PictureBoxField1226.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1226.Location = New System.Drawing.Point(400, 250)
        Me.PictureBoxField1226.Name = "PictureBoxField1226"
        Me.PictureBoxField1226.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1226.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1226.TabIndex = 3066
        Me.PictureBoxField1226.TabStop = False
        '
        'PictureBoxField1227
        '
        Me.PictureBoxField1227.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1227.Location = New System.Drawing.Point(400, 260)
        Me.PictureBoxField1227.Name = "PictureBoxField1227"
        Me.PictureBoxField1227.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1227.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1227.TabIndex = 3067
        Me.PictureBoxField1227.TabStop = False
        '
        'PictureBoxField1228
        '
        Me.PictureBoxField1228.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1228.Location = New System.Drawing.Point(400, 270)
        Me.PictureBoxField1228.Name = "PictureBoxField1228"
        Me.PictureBoxField1228.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1228.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1228.TabIndex = 3068
        Me.PictureBoxField1228.TabStop = False
        '
        'PictureBoxField1229
        '
        Me.PictureBoxField1229.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1229.Location = New System.Drawing.Point(400, 280)
        Me.PictureBoxField1229.Name = "PictureBoxField1229"
        Me.PictureBoxField1229.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1229.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1229.TabIndex = 3069
        Me.PictureBoxField1229.TabStop = False
        '
        'PictureBoxField1230
        '
        Me.PictureBoxField1230.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1230.Location = New System.Drawing.Point(400, 290)
        Me.PictureBoxField1230.Name = "PictureBoxField1230"
        Me.PictureBoxField1230.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1230.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1230.TabIndex = 3070
        Me.PictureBoxField1230.TabStop = False
        '
        'PictureBoxField1231
        '
        Me.PictureBoxField1231.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1231.Location = New System.Drawing.Point(410, 0)
        Me.PictureBoxField1231.Name = "PictureBoxField1231"
        Me.PictureBoxField1231.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1231.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1231.TabIndex = 3071
        Me.PictureBoxField1231.TabStop = False
        '
        'PictureBoxField1232
        '
        Me.PictureBoxField1232.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1232.Location = New System.Drawing.Point(410, 10)
        Me.PictureBoxField1232.Name = "PictureBoxField1232"
        Me.PictureBoxField1232.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1232.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1232.TabIndex = 3072
        Me.PictureBoxField1232.TabStop = False
        '
        'PictureBoxField1233
        '
        Me.PictureBoxField1233.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1233.Location = New System.Drawing.Point(410, 20)
        Me.PictureBoxField1233.Name = "PictureBoxField1233"
        Me.PictureBoxField1233.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1233.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1233.TabIndex = 3073
        Me.PictureBoxField1233.TabStop = False
        '
        'PictureBoxField1234
        '
        Me.PictureBoxField1234.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1234.Location = New System.Drawing.Point(410, 30)
        Me.PictureBoxField1234.Name = "PictureBoxField1234"
        Me.PictureBoxField1234.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1234.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1234.TabIndex = 3074
        Me.PictureBoxField1234.TabStop = False
        '
        'PictureBoxField1235
        '
        Me.PictureBoxField1235.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1235.Location = New System.Drawing.Point(410, 40)
        Me.PictureBoxField1235.Name = "PictureBoxField1235"
        Me.PictureBoxField1235.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1235.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1235.TabIndex = 3075
        Me.PictureBoxField1235.TabStop = False
        '
        'PictureBoxField1236
        '
        Me.PictureBoxField1236.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1236.Location = New System.Drawing.Point(410, 50)
        Me.PictureBoxField1236.Name = "PictureBoxField1236"
        Me.PictureBoxField1236.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1236.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1236.TabIndex = 3076
        Me.PictureBoxField1236.TabStop = False
        '
        'PictureBoxField1237
        '
        Me.PictureBoxField1237.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1237.Location = New System.Drawing.Point(410, 60)
        Me.PictureBoxField1237.Name = "PictureBoxField1237"
        Me.PictureBoxField1237.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1237.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1237.TabIndex = 3077
        Me.PictureBoxField1237.TabStop = False
        '
        'PictureBoxField1238
        '
        Me.PictureBoxField1238.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1238.Location = New System.Drawing.Point(410, 70)
        Me.PictureBoxField1238.Name = "PictureBoxField1238"
        Me.PictureBoxField1238.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1238.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxField1238.TabIndex = 3078
        Me.PictureBoxField1238.TabStop = False
        '
        'PictureBoxField1239
        '
        Me.PictureBoxField1239.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBoxField1239.Location = New System.Drawing.Point(410, 80)
        Me.PictureBoxField1239.Name = "PictureBoxField1239"
        Me.PictureBoxField1239.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxField1239.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    End Sub
End Class
