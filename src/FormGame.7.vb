' Keeps a picture clock on the game form in step with the local time. On each TimerClock tick the
' handler turns the current hour and minute into a four-digit 24-hour key. It tests that key
' against a long run of If statements, each pairing two keys twelve hours apart, and puts the
' matching Clock image resource into PictureBoxClock. After the list it disposes the image that
' was replaced, if one was, and then writes the current short time into the ToolTip for the same
' picture box. Between ticks, the only thing carried over is the picture left showing.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every TimerClock tick and sets the dial picture for the current local minute, then
    ''' refreshes the tooltip. The picture only changes when the minute changes, so a tick interval
    ''' under a minute just sets the same image again, and an interval over a minute makes the dial
    ''' skip minutes. The tooltip text comes from ToShortTimeString, which follows the current
    ''' culture's short time pattern, so it can read in 24-hour form even though the dial shows 12
    ''' hours.
    ''' </summary>
    Private Sub TimerClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClock.Tick

        ' Init
        Dim TimeFlag As String

        ' Builds a four-digit 24-hour key "HHmm" from the local time. Hour is 0 to 23 and minute 0
        ' to 59, so the key always runs from "0000" to "2359"; for example 7:05 gives "0705" and
        ' 17:05 gives "1705". The "00" format pads single digits with a leading zero, and every
        ' comparison below depends on that; unpadded, 7:05 would become "705", match no line, and
        ' leave the previous minute's picture showing.
        Dim TimeNow As DateTime = Now
        ' Hour and Minute are both read from the one TimeNow value, so they describe the same
        ' instant. If Now were read separately for each part, the hour could come from just before
        ' a rollover and the minute from just after it. At 13:59:59.999, for example, that could
        ' give an hour of 13 and a minute of 00, building "1300" and showing Clock0100, an hour
        ' behind.
        TimeFlag = Format(TimeNow.Hour, "00") & Format(TimeNow.Minute, "00")

        ' PictureBoxClock (12 Hr)
        Dim OldImage As Image = PictureBoxClock.Image
        ' This is the first of the 720 lines. Midnight builds "0000" and noon builds "1200", and
        ' both land on Clock1200 because the dial has no 00 hour. OldImage was read before this
        ' line. So if this line or any later one swaps the picture, the image that was showing can
        ' still be reached for disposal once the list is done.
        If TimeFlag = "0000" Or TimeFlag = "1200" Then PictureBoxClock.Image = My.Resources.Resources.Clock1200
        ' Each line below maps two keys twelve hours apart to one image named "Clock" plus the
        ' 12-hour time. Hour 0 counts as 12, so midnight and noon share the Clock12xx images; for
        ' example "0001" and "1201" both show Clock1201. These are separate If statements with no
        ' ElseIf, so all of them are tested on every tick, and VB's Or tests both sides without
        ' stopping early. Each key must appear on only one line; if it appeared on two, the later
        ' line would win. A key that matches nothing leaves PictureBoxClock.Image unchanged rather
        ' than clearing it.
        If TimeFlag = "0001" Or TimeFlag = "1201" Then PictureBoxClock.Image = My.Resources.Resources.Clock1201
        ' At 00:02 Hour is 0 and Minute is 2, formatted as "00" and "02" and joined into "0002",
        ' which matches the first comparison here. At 12:02 the key "1202" fails that test and
        ' matches the second. Read as numbers, the afternoon key on this line is the morning key
        ' plus 1200 (2 + 1200 = 1202), which is how each pair lines up two wall-clock minutes
        ' twelve hours apart.
        If TimeFlag = "0002" Or TimeFlag = "1202" Then PictureBoxClock.Image = My.Resources.Resources.Clock1202
        If TimeFlag = "0003" Or TimeFlag = "1203" Then PictureBoxClock.Image = My.Resources.Resources.Clock1203
        If TimeFlag = "0004" Or TimeFlag = "1204" Then PictureBoxClock.Image = My.Resources.Resources.Clock1204
        If TimeFlag = "0005" Or TimeFlag = "1205" Then PictureBoxClock.Image = My.Resources.Resources.Clock1205
        If TimeFlag = "0006" Or TimeFlag = "1206" Then PictureBoxClock.Image = My.Resources.Resources.Clock1206
        ' At 00:07 the key "0007" picks Clock1207. The minute digits of the key pass unchanged
        ' into the image name. The hour digits are translated by the list itself, with both "00"
        ' and "12" becoming 12; no arithmetic in the code does that conversion.
        If TimeFlag = "0007" Or TimeFlag = "1207" Then PictureBoxClock.Image = My.Resources.Resources.Clock1207
        If TimeFlag = "0008" Or TimeFlag = "1208" Then PictureBoxClock.Image = My.Resources.Resources.Clock1208
        If TimeFlag = "0009" Or TimeFlag = "1209" Then PictureBoxClock.Image = My.Resources.Resources.Clock1209
        If TimeFlag = "0010" Or TimeFlag = "1210" Then PictureBoxClock.Image = My.Resources.Resources.Clock1210
        If TimeFlag = "0011" Or TimeFlag = "1211" Then PictureBoxClock.Image = My.Resources.Resources.Clock1211
        ' Twelve minutes past midnight gives "0012" and twelve past noon gives "1212", and both
        ' show Clock1212. In this list that name means hour 12 on a 12-hour dial at minute 12, not
        ' the 24-hour time 12:12 alone.
        If TimeFlag = "0012" Or TimeFlag = "1212" Then PictureBoxClock.Image = My.Resources.Resources.Clock1212
        If TimeFlag = "0013" Or TimeFlag = "1213" Then PictureBoxClock.Image = My.Resources.Resources.Clock1213
        If TimeFlag = "0014" Or TimeFlag = "1214" Then PictureBoxClock.Image = My.Resources.Resources.Clock1214
        If TimeFlag = "0015" Or TimeFlag = "1215" Then PictureBoxClock.Image = My.Resources.Resources.Clock1215
        If TimeFlag = "0016" Or TimeFlag = "1216" Then PictureBoxClock.Image = My.Resources.Resources.Clock1216
        ' At 12:17 Hour is 12 and Minute is 17, so the key is "1217". The first comparison on this
        ' line fails against "0017", the second succeeds, and Clock1217 is set. The same image
        ' comes up at 00:17 through the first comparison.
        If TimeFlag = "0017" Or TimeFlag = "1217" Then PictureBoxClock.Image = My.Resources.Resources.Clock1217
        If TimeFlag = "0018" Or TimeFlag = "1218" Then PictureBoxClock.Image = My.Resources.Resources.Clock1218
        If TimeFlag = "0019" Or TimeFlag = "1219" Then PictureBoxClock.Image = My.Resources.Resources.Clock1219
        ' The test compares whole strings, so only the exact four characters "0020" or "1220"
        ' match here. A key with extra spaces or a missing digit, such as "020", would fall
        ' through every line and leave the earlier picture showing.
        If TimeFlag = "0020" Or TimeFlag = "1220" Then PictureBoxClock.Image = My.Resources.Resources.Clock1220
        If TimeFlag = "0021" Or TimeFlag = "1221" Then PictureBoxClock.Image = My.Resources.Resources.Clock1221
        If TimeFlag = "0022" Or TimeFlag = "1222" Then PictureBoxClock.Image = My.Resources.Resources.Clock1222
        If TimeFlag = "0023" Or TimeFlag = "1223" Then PictureBoxClock.Image = My.Resources.Resources.Clock1223
        If TimeFlag = "0024" Or TimeFlag = "1224" Then PictureBoxClock.Image = My.Resources.Resources.Clock1224
        ' When this line matches, say at 12:25, the lines after it are still evaluated, because
        ' nothing leaves the method early. Each of them compares "1225" twice and fails, so
        ' Clock1225 set here is the picture left at the end of the list.
        If TimeFlag = "0025" Or TimeFlag = "1225" Then PictureBoxClock.Image = My.Resources.Resources.Clock1225
        If TimeFlag = "0026" Or TimeFlag = "1226" Then PictureBoxClock.Image = My.Resources.Resources.Clock1226
        If TimeFlag = "0027" Or TimeFlag = "1227" Then PictureBoxClock.Image = My.Resources.Resources.Clock1227
        If TimeFlag = "0028" Or TimeFlag = "1228" Then PictureBoxClock.Image = My.Resources.Resources.Clock1228
        If TimeFlag = "0029" Or TimeFlag = "1229" Then PictureBoxClock.Image = My.Resources.Resources.Clock1229
        ' Half past midnight and half past noon: "0030" and "1230" both show Clock1230.
        If TimeFlag = "0030" Or TimeFlag = "1230" Then PictureBoxClock.Image = My.Resources.Resources.Clock1230
        If TimeFlag = "0031" Or TimeFlag = "1231" Then PictureBoxClock.Image = My.Resources.Resources.Clock1231
        If TimeFlag = "0032" Or TimeFlag = "1232" Then PictureBoxClock.Image = My.Resources.Resources.Clock1232
        If TimeFlag = "0033" Or TimeFlag = "1233" Then PictureBoxClock.Image = My.Resources.Resources.Clock1233
        ' Key "0034" or "1234" selects Clock1234. The afternoon key looks like a simple run of
        ' digits but is just 12:34; it gets no special handling and is matched the same way as its
        ' neighbours.
        If TimeFlag = "0034" Or TimeFlag = "1234" Then PictureBoxClock.Image = My.Resources.Resources.Clock1234
        If TimeFlag = "0035" Or TimeFlag = "1235" Then PictureBoxClock.Image = My.Resources.Resources.Clock1235
        If TimeFlag = "0036" Or TimeFlag = "1236" Then PictureBoxClock.Image = My.Resources.Resources.Clock1236
        If TimeFlag = "0037" Or TimeFlag = "1237" Then PictureBoxClock.Image = My.Resources.Resources.Clock1237
        If TimeFlag = "0038" Or TimeFlag = "1238" Then PictureBoxClock.Image = My.Resources.Resources.Clock1238
        If TimeFlag = "0039" Or TimeFlag = "1239" Then PictureBoxClock.Image = My.Resources.Resources.Clock1239
        ' At 00:40 and 12:40 the dial shows Clock1240. Each line in this block tests a key
        ' starting with "00" and one starting with "12". So the hour digits of the image name copy
        ' the afternoon key here, where in the later blocks they copy the morning key.
        If TimeFlag = "0040" Or TimeFlag = "1240" Then PictureBoxClock.Image = My.Resources.Resources.Clock1240
        If TimeFlag = "0041" Or TimeFlag = "1241" Then PictureBoxClock.Image = My.Resources.Resources.Clock1241
        If TimeFlag = "0042" Or TimeFlag = "1242" Then PictureBoxClock.Image = My.Resources.Resources.Clock1242
        If TimeFlag = "0043" Or TimeFlag = "1243" Then PictureBoxClock.Image = My.Resources.Resources.Clock1243
        If TimeFlag = "0044" Or TimeFlag = "1244" Then PictureBoxClock.Image = My.Resources.Resources.Clock1244
        ' Quarter to one, 00:45 or 12:45, gives "0045" or "1245", and both pick Clock1245. One
        ' hour later the same minute moves to Clock0145 in the next block.
        If TimeFlag = "0045" Or TimeFlag = "1245" Then PictureBoxClock.Image = My.Resources.Resources.Clock1245
        If TimeFlag = "0046" Or TimeFlag = "1246" Then PictureBoxClock.Image = My.Resources.Resources.Clock1246
        If TimeFlag = "0047" Or TimeFlag = "1247" Then PictureBoxClock.Image = My.Resources.Resources.Clock1247
        If TimeFlag = "0048" Or TimeFlag = "1248" Then PictureBoxClock.Image = My.Resources.Resources.Clock1248
        If TimeFlag = "0049" Or TimeFlag = "1249" Then PictureBoxClock.Image = My.Resources.Resources.Clock1249
        ' At 00:50 the key is "0050" and at 12:50 it is "1250"; both give Clock1250. Hour never
        ' exceeds 23 and Minute never exceeds 59, so keys such as "0060" or "1260" cannot be built
        ' and need no line.
        If TimeFlag = "0050" Or TimeFlag = "1250" Then PictureBoxClock.Image = My.Resources.Resources.Clock1250
        If TimeFlag = "0051" Or TimeFlag = "1251" Then PictureBoxClock.Image = My.Resources.Resources.Clock1251
        If TimeFlag = "0052" Or TimeFlag = "1252" Then PictureBoxClock.Image = My.Resources.Resources.Clock1252
        If TimeFlag = "0053" Or TimeFlag = "1253" Then PictureBoxClock.Image = My.Resources.Resources.Clock1253
        ' Key "0054" or "1254" shows Clock1254. Hour comes from DateTime.Hour in 24-hour form, so
        ' this method holds no separate AM or PM value. The half of the day only decides which of
        ' the two comparisons on a line succeeds, never which image is shown.
        If TimeFlag = "0054" Or TimeFlag = "1254" Then PictureBoxClock.Image = My.Resources.Resources.Clock1254
        If TimeFlag = "0055" Or TimeFlag = "1255" Then PictureBoxClock.Image = My.Resources.Resources.Clock1255
        If TimeFlag = "0056" Or TimeFlag = "1256" Then PictureBoxClock.Image = My.Resources.Resources.Clock1256
        If TimeFlag = "0057" Or TimeFlag = "1257" Then PictureBoxClock.Image = My.Resources.Resources.Clock1257
        ' 00:58 and 12:58 show Clock1258, two minutes before the list moves to hour 1 with the
        ' keys "0100" or "1300".
        If TimeFlag = "0058" Or TimeFlag = "1258" Then PictureBoxClock.Image = My.Resources.Resources.Clock1258
        ' Last minute of hour 12 on the dial. One minute later the key becomes "0100" or "1300",
        ' which the next block handles.
        If TimeFlag = "0059" Or TimeFlag = "1259" Then PictureBoxClock.Image = My.Resources.Resources.Clock1259

        ' Hour 1 on the dial covers 01:xx and 13:xx (13 - 12 = 1). For example, 13:25 gives the
        ' key "1325", which picks Clock0125.
        If TimeFlag = "0100" Or TimeFlag = "1300" Then PictureBoxClock.Image = My.Resources.Resources.Clock0100
        ' At 01:01 the key is "0101" and at 13:01 it is "1301"; both show Clock0101. From this
        ' block on, the hour digits of the image name equal the morning key's hour, and the
        ' afternoon key's hour is that value plus 12.
        If TimeFlag = "0101" Or TimeFlag = "1301" Then PictureBoxClock.Image = My.Resources.Resources.Clock0101
        If TimeFlag = "0102" Or TimeFlag = "1302" Then PictureBoxClock.Image = My.Resources.Resources.Clock0102
        If TimeFlag = "0103" Or TimeFlag = "1303" Then PictureBoxClock.Image = My.Resources.Resources.Clock0103
        If TimeFlag = "0104" Or TimeFlag = "1304" Then PictureBoxClock.Image = My.Resources.Resources.Clock0104
        If TimeFlag = "0105" Or TimeFlag = "1305" Then PictureBoxClock.Image = My.Resources.Resources.Clock0105
        If TimeFlag = "0106" Or TimeFlag = "1306" Then PictureBoxClock.Image = My.Resources.Resources.Clock0106
        If TimeFlag = "0107" Or TimeFlag = "1307" Then PictureBoxClock.Image = My.Resources.Resources.Clock0107
        If TimeFlag = "0108" Or TimeFlag = "1308" Then PictureBoxClock.Image = My.Resources.Resources.Clock0108
        ' Keys follow the local wall clock returned by Now. Where daylight saving moves the clock,
        ' a skipped hour produces none of its keys and a repeated hour produces them twice. A jump
        ' from 01:59 straight to 03:00 would leave this line unmatched that night, and the dial
        ' would go from Clock0159 to Clock0300.
        If TimeFlag = "0109" Or TimeFlag = "1309" Then PictureBoxClock.Image = My.Resources.Resources.Clock0109
        If TimeFlag = "0110" Or TimeFlag = "1310" Then PictureBoxClock.Image = My.Resources.Resources.Clock0110
        If TimeFlag = "0111" Or TimeFlag = "1311" Then PictureBoxClock.Image = My.Resources.Resources.Clock0111
        If TimeFlag = "0112" Or TimeFlag = "1312" Then PictureBoxClock.Image = My.Resources.Resources.Clock0112
        If TimeFlag = "0113" Or TimeFlag = "1313" Then PictureBoxClock.Image = My.Resources.Resources.Clock0113
        If TimeFlag = "0114" Or TimeFlag = "1314" Then PictureBoxClock.Image = My.Resources.Resources.Clock0114
        ' At 01:15 Hour is 1, which Format pads to "01", and Minute stays "15", giving "0115". The
        ' first comparison here succeeds and Clock0115 is set. At 13:15 the key is "1315" and the
        ' second comparison succeeds instead.
        If TimeFlag = "0115" Or TimeFlag = "1315" Then PictureBoxClock.Image = My.Resources.Resources.Clock0115
        If TimeFlag = "0116" Or TimeFlag = "1316" Then PictureBoxClock.Image = My.Resources.Resources.Clock0116
        If TimeFlag = "0117" Or TimeFlag = "1317" Then PictureBoxClock.Image = My.Resources.Resources.Clock0117
        If TimeFlag = "0118" Or TimeFlag = "1318" Then PictureBoxClock.Image = My.Resources.Resources.Clock0118
        If TimeFlag = "0119" Or TimeFlag = "1319" Then PictureBoxClock.Image = My.Resources.Resources.Clock0119
        ' At 13:20 the key "1320" matches here and shows Clock0120. Every earlier line compared it
        ' too, but none of them lists "1320", so they left the picture alone.
        If TimeFlag = "0120" Or TimeFlag = "1320" Then PictureBoxClock.Image = My.Resources.Resources.Clock0120
        If TimeFlag = "0121" Or TimeFlag = "1321" Then PictureBoxClock.Image = My.Resources.Resources.Clock0121
        If TimeFlag = "0122" Or TimeFlag = "1322" Then PictureBoxClock.Image = My.Resources.Resources.Clock0122
        If TimeFlag = "0123" Or TimeFlag = "1323" Then PictureBoxClock.Image = My.Resources.Resources.Clock0123
        If TimeFlag = "0124" Or TimeFlag = "1324" Then PictureBoxClock.Image = My.Resources.Resources.Clock0124
        If TimeFlag = "0125" Or TimeFlag = "1325" Then PictureBoxClock.Image = My.Resources.Resources.Clock0125
        If TimeFlag = "0126" Or TimeFlag = "1326" Then PictureBoxClock.Image = My.Resources.Resources.Clock0126
        If TimeFlag = "0127" Or TimeFlag = "1327" Then PictureBoxClock.Image = My.Resources.Resources.Clock0127
        If TimeFlag = "0128" Or TimeFlag = "1328" Then PictureBoxClock.Image = My.Resources.Resources.Clock0128
        If TimeFlag = "0129" Or TimeFlag = "1329" Then PictureBoxClock.Image = My.Resources.Resources.Clock0129
        ' Half past one, morning or afternoon: "0130" or "1330" gives Clock0130. A tick at
        ' 13:30:45 builds the same key as one at 13:30:00, because seconds are never read.
        If TimeFlag = "0130" Or TimeFlag = "1330" Then PictureBoxClock.Image = My.Resources.Resources.Clock0130
        If TimeFlag = "0131" Or TimeFlag = "1331" Then PictureBoxClock.Image = My.Resources.Resources.Clock0131
        If TimeFlag = "0132" Or TimeFlag = "1332" Then PictureBoxClock.Image = My.Resources.Resources.Clock0132
        If TimeFlag = "0133" Or TimeFlag = "1333" Then PictureBoxClock.Image = My.Resources.Resources.Clock0133
        If TimeFlag = "0134" Or TimeFlag = "1334" Then PictureBoxClock.Image = My.Resources.Resources.Clock0134
        If TimeFlag = "0135" Or TimeFlag = "1335" Then PictureBoxClock.Image = My.Resources.Resources.Clock0135
        If TimeFlag = "0136" Or TimeFlag = "1336" Then PictureBoxClock.Image = My.Resources.Resources.Clock0136
        If TimeFlag = "0137" Or TimeFlag = "1337" Then PictureBoxClock.Image = My.Resources.Resources.Clock0137
        If TimeFlag = "0138" Or TimeFlag = "1338" Then PictureBoxClock.Image = My.Resources.Resources.Clock0138
        If TimeFlag = "0139" Or TimeFlag = "1339" Then PictureBoxClock.Image = My.Resources.Resources.Clock0139
        ' 01:40 and 13:40 both show Clock0140. The image name carries no morning or afternoon
        ' mark, so the picture alone cannot tell the two apart. The tooltip text set at the end of
        ' the method is the only output here that can carry that difference.
        If TimeFlag = "0140" Or TimeFlag = "1340" Then PictureBoxClock.Image = My.Resources.Resources.Clock0140
        If TimeFlag = "0141" Or TimeFlag = "1341" Then PictureBoxClock.Image = My.Resources.Resources.Clock0141
        If TimeFlag = "0142" Or TimeFlag = "1342" Then PictureBoxClock.Image = My.Resources.Resources.Clock0142
        If TimeFlag = "0143" Or TimeFlag = "1343" Then PictureBoxClock.Image = My.Resources.Resources.Clock0143
        If TimeFlag = "0144" Or TimeFlag = "1344" Then PictureBoxClock.Image = My.Resources.Resources.Clock0144
        If TimeFlag = "0145" Or TimeFlag = "1345" Then PictureBoxClock.Image = My.Resources.Resources.Clock0145
        If TimeFlag = "0146" Or TimeFlag = "1346" Then PictureBoxClock.Image = My.Resources.Resources.Clock0146
        If TimeFlag = "0147" Or TimeFlag = "1347" Then PictureBoxClock.Image = My.Resources.Resources.Clock0147
        If TimeFlag = "0148" Or TimeFlag = "1348" Then PictureBoxClock.Image = My.Resources.Resources.Clock0148
        ' Key "0149" or "1349" selects Clock0149, eleven minutes before the list switches to the
        ' hour 2 block.
        If TimeFlag = "0149" Or TimeFlag = "1349" Then PictureBoxClock.Image = My.Resources.Resources.Clock0149
        If TimeFlag = "0150" Or TimeFlag = "1350" Then PictureBoxClock.Image = My.Resources.Resources.Clock0150
        If TimeFlag = "0151" Or TimeFlag = "1351" Then PictureBoxClock.Image = My.Resources.Resources.Clock0151
        If TimeFlag = "0152" Or TimeFlag = "1352" Then PictureBoxClock.Image = My.Resources.Resources.Clock0152
        If TimeFlag = "0153" Or TimeFlag = "1353" Then PictureBoxClock.Image = My.Resources.Resources.Clock0153
        If TimeFlag = "0154" Or TimeFlag = "1354" Then PictureBoxClock.Image = My.Resources.Resources.Clock0154
        If TimeFlag = "0155" Or TimeFlag = "1355" Then PictureBoxClock.Image = My.Resources.Resources.Clock0155
        If TimeFlag = "0156" Or TimeFlag = "1356" Then PictureBoxClock.Image = My.Resources.Resources.Clock0156
        If TimeFlag = "0157" Or TimeFlag = "1357" Then PictureBoxClock.Image = My.Resources.Resources.Clock0157
        ' 01:58 or 13:58 shows Clock0158. The next minute's key, "0159" or "1359", is handled by
        ' the following line, and the one after that, "0200" or "1400", by the hour 2 block.
        If TimeFlag = "0158" Or TimeFlag = "1358" Then PictureBoxClock.Image = My.Resources.Resources.Clock0158
        ' Last minute of hour 1. One minute later the key is "0200" or "1400", handled by the next
        ' block.
        If TimeFlag = "0159" Or TimeFlag = "1359" Then PictureBoxClock.Image = My.Resources.Resources.Clock0159

        ' Hour 2 on the dial covers 02:xx and 14:xx (14 - 12 = 2). For example, 14:48 gives
        ' "1448", which picks Clock0248.
        If TimeFlag = "0200" Or TimeFlag = "1400" Then PictureBoxClock.Image = My.Resources.Resources.Clock0200
        ' 02:01 gives "0201" and 14:01 gives "1401", and both show Clock0201. The step from hour
        ' 14 to dial hour 2 (14 - 12 = 2) is made by pairing the keys on this line, not by
        ' arithmetic in the code.
        If TimeFlag = "0201" Or TimeFlag = "1401" Then PictureBoxClock.Image = My.Resources.Resources.Clock0201
        If TimeFlag = "0202" Or TimeFlag = "1402" Then PictureBoxClock.Image = My.Resources.Resources.Clock0202
        If TimeFlag = "0203" Or TimeFlag = "1403" Then PictureBoxClock.Image = My.Resources.Resources.Clock0203
        If TimeFlag = "0204" Or TimeFlag = "1404" Then PictureBoxClock.Image = My.Resources.Resources.Clock0204
        If TimeFlag = "0205" Or TimeFlag = "1405" Then PictureBoxClock.Image = My.Resources.Resources.Clock0205
        If TimeFlag = "0206" Or TimeFlag = "1406" Then PictureBoxClock.Image = My.Resources.Resources.Clock0206
        If TimeFlag = "0207" Or TimeFlag = "1407" Then PictureBoxClock.Image = My.Resources.Resources.Clock0207
        If TimeFlag = "0208" Or TimeFlag = "1408" Then PictureBoxClock.Image = My.Resources.Resources.Clock0208
        If TimeFlag = "0209" Or TimeFlag = "1409" Then PictureBoxClock.Image = My.Resources.Resources.Clock0209
        ' At 14:10 Hour is 14 and Minute is 10, joined as "1410". The line for 02:10 checks it in
        ' its second comparison and shows Clock0210.
        If TimeFlag = "0210" Or TimeFlag = "1410" Then PictureBoxClock.Image = My.Resources.Resources.Clock0210
        If TimeFlag = "0211" Or TimeFlag = "1411" Then PictureBoxClock.Image = My.Resources.Resources.Clock0211
        If TimeFlag = "0212" Or TimeFlag = "1412" Then PictureBoxClock.Image = My.Resources.Resources.Clock0212
        If TimeFlag = "0213" Or TimeFlag = "1413" Then PictureBoxClock.Image = My.Resources.Resources.Clock0213
        If TimeFlag = "0214" Or TimeFlag = "1414" Then PictureBoxClock.Image = My.Resources.Resources.Clock0214
        ' Quarter past two in either half of the day, "0215" or "1415", shows Clock0215.
        If TimeFlag = "0215" Or TimeFlag = "1415" Then PictureBoxClock.Image = My.Resources.Resources.Clock0215
        If TimeFlag = "0216" Or TimeFlag = "1416" Then PictureBoxClock.Image = My.Resources.Resources.Clock0216
        If TimeFlag = "0217" Or TimeFlag = "1417" Then PictureBoxClock.Image = My.Resources.Resources.Clock0217
        If TimeFlag = "0218" Or TimeFlag = "1418" Then PictureBoxClock.Image = My.Resources.Resources.Clock0218
        If TimeFlag = "0219" Or TimeFlag = "1419" Then PictureBoxClock.Image = My.Resources.Resources.Clock0219
        ' 02:20 or 14:20 picks Clock0220. The order of the lines, within or between blocks, does
        ' not change which picture results, because any key built here appears in only one line
        ' and every other line leaves the picture alone.
        If TimeFlag = "0220" Or TimeFlag = "1420" Then PictureBoxClock.Image = My.Resources.Resources.Clock0220
        If TimeFlag = "0221" Or TimeFlag = "1421" Then PictureBoxClock.Image = My.Resources.Resources.Clock0221
        If TimeFlag = "0222" Or TimeFlag = "1422" Then PictureBoxClock.Image = My.Resources.Resources.Clock0222
        If TimeFlag = "0223" Or TimeFlag = "1423" Then PictureBoxClock.Image = My.Resources.Resources.Clock0223
        If TimeFlag = "0224" Or TimeFlag = "1424" Then PictureBoxClock.Image = My.Resources.Resources.Clock0224
        If TimeFlag = "0225" Or TimeFlag = "1425" Then PictureBoxClock.Image = My.Resources.Resources.Clock0225
        If TimeFlag = "0226" Or TimeFlag = "1426" Then PictureBoxClock.Image = My.Resources.Resources.Clock0226
        If TimeFlag = "0227" Or TimeFlag = "1427" Then PictureBoxClock.Image = My.Resources.Resources.Clock0227
        If TimeFlag = "0228" Or TimeFlag = "1428" Then PictureBoxClock.Image = My.Resources.Resources.Clock0228
        If TimeFlag = "0229" Or TimeFlag = "1429" Then PictureBoxClock.Image = My.Resources.Resources.Clock0229
        ' Half past two, "0230" or "1430", maps to Clock0230. Each image resource in the list
        ' serves two minutes of the day, one in each half.
        If TimeFlag = "0230" Or TimeFlag = "1430" Then PictureBoxClock.Image = My.Resources.Resources.Clock0230
        If TimeFlag = "0231" Or TimeFlag = "1431" Then PictureBoxClock.Image = My.Resources.Resources.Clock0231
        If TimeFlag = "0232" Or TimeFlag = "1432" Then PictureBoxClock.Image = My.Resources.Resources.Clock0232
        If TimeFlag = "0233" Or TimeFlag = "1433" Then PictureBoxClock.Image = My.Resources.Resources.Clock0233
        If TimeFlag = "0234" Or TimeFlag = "1434" Then PictureBoxClock.Image = My.Resources.Resources.Clock0234
        If TimeFlag = "0235" Or TimeFlag = "1435" Then PictureBoxClock.Image = My.Resources.Resources.Clock0235
        If TimeFlag = "0236" Or TimeFlag = "1436" Then PictureBoxClock.Image = My.Resources.Resources.Clock0236
        If TimeFlag = "0237" Or TimeFlag = "1437" Then PictureBoxClock.Image = My.Resources.Resources.Clock0237
        If TimeFlag = "0238" Or TimeFlag = "1438" Then PictureBoxClock.Image = My.Resources.Resources.Clock0238
        If TimeFlag = "0239" Or TimeFlag = "1439" Then PictureBoxClock.Image = My.Resources.Resources.Clock0239
        ' 02:40 or 14:40 shows Clock0240, twenty minutes before the hour 3 block starts to match.
        If TimeFlag = "0240" Or TimeFlag = "1440" Then PictureBoxClock.Image = My.Resources.Resources.Clock0240
        If TimeFlag = "0241" Or TimeFlag = "1441" Then PictureBoxClock.Image = My.Resources.Resources.Clock0241
        If TimeFlag = "0242" Or TimeFlag = "1442" Then PictureBoxClock.Image = My.Resources.Resources.Clock0242
        If TimeFlag = "0243" Or TimeFlag = "1443" Then PictureBoxClock.Image = My.Resources.Resources.Clock0243
        If TimeFlag = "0244" Or TimeFlag = "1444" Then PictureBoxClock.Image = My.Resources.Resources.Clock0244
        ' Quarter to three, "0245" or "1445", gives Clock0245, fifteen minutes before the hour 3
        ' block takes over at "0300" or "1500".
        If TimeFlag = "0245" Or TimeFlag = "1445" Then PictureBoxClock.Image = My.Resources.Resources.Clock0245
        If TimeFlag = "0246" Or TimeFlag = "1446" Then PictureBoxClock.Image = My.Resources.Resources.Clock0246
        If TimeFlag = "0247" Or TimeFlag = "1447" Then PictureBoxClock.Image = My.Resources.Resources.Clock0247
        If TimeFlag = "0248" Or TimeFlag = "1448" Then PictureBoxClock.Image = My.Resources.Resources.Clock0248
        If TimeFlag = "0249" Or TimeFlag = "1449" Then PictureBoxClock.Image = My.Resources.Resources.Clock0249
        If TimeFlag = "0250" Or TimeFlag = "1450" Then PictureBoxClock.Image = My.Resources.Resources.Clock0250
        If TimeFlag = "0251" Or TimeFlag = "1451" Then PictureBoxClock.Image = My.Resources.Resources.Clock0251
        If TimeFlag = "0252" Or TimeFlag = "1452" Then PictureBoxClock.Image = My.Resources.Resources.Clock0252
        If TimeFlag = "0253" Or TimeFlag = "1453" Then PictureBoxClock.Image = My.Resources.Resources.Clock0253
        If TimeFlag = "0254" Or TimeFlag = "1454" Then PictureBoxClock.Image = My.Resources.Resources.Clock0254
        If TimeFlag = "0255" Or TimeFlag = "1455" Then PictureBoxClock.Image = My.Resources.Resources.Clock0255
        If TimeFlag = "0256" Or TimeFlag = "1456" Then PictureBoxClock.Image = My.Resources.Resources.Clock0256
        If TimeFlag = "0257" Or TimeFlag = "1457" Then PictureBoxClock.Image = My.Resources.Resources.Clock0257
        If TimeFlag = "0258" Or TimeFlag = "1458" Then PictureBoxClock.Image = My.Resources.Resources.Clock0258
        ' 02:59 or 14:59 shows Clock0259, the last minute of hour 2 on the dial. The next minute's
        ' key, "0300" or "1500", is handled at the start of the hour 3 block.
        If TimeFlag = "0259" Or TimeFlag = "1459" Then PictureBoxClock.Image = My.Resources.Resources.Clock0259

        ' Hour 3 on the dial covers 03:xx and 15:xx (15 - 12 = 3). For example, 15:42 gives
        ' "1542", which picks Clock0342.
        If TimeFlag = "0300" Or TimeFlag = "1500" Then PictureBoxClock.Image = My.Resources.Resources.Clock0300
        ' At 03:01 the key is "0301" and at 15:01 it is "1501"; both give Clock0301.
        If TimeFlag = "0301" Or TimeFlag = "1501" Then PictureBoxClock.Image = My.Resources.Resources.Clock0301
        If TimeFlag = "0302" Or TimeFlag = "1502" Then PictureBoxClock.Image = My.Resources.Resources.Clock0302
        If TimeFlag = "0303" Or TimeFlag = "1503" Then PictureBoxClock.Image = My.Resources.Resources.Clock0303
        If TimeFlag = "0304" Or TimeFlag = "1504" Then PictureBoxClock.Image = My.Resources.Resources.Clock0304
        If TimeFlag = "0305" Or TimeFlag = "1505" Then PictureBoxClock.Image = My.Resources.Resources.Clock0305
        If TimeFlag = "0306" Or TimeFlag = "1506" Then PictureBoxClock.Image = My.Resources.Resources.Clock0306
        If TimeFlag = "0307" Or TimeFlag = "1507" Then PictureBoxClock.Image = My.Resources.Resources.Clock0307
        ' At 15:08 the key is "1508" and this line shows Clock0308. Each tick tests all 720 lines
        ' with two comparisons each, so 1440 string comparisons run per tick whichever minute it
        ' is; midnight costs the same as 15:08.
        If TimeFlag = "0308" Or TimeFlag = "1508" Then PictureBoxClock.Image = My.Resources.Resources.Clock0308
        If TimeFlag = "0309" Or TimeFlag = "1509" Then PictureBoxClock.Image = My.Resources.Resources.Clock0309
        If TimeFlag = "0310" Or TimeFlag = "1510" Then PictureBoxClock.Image = My.Resources.Resources.Clock0310
        If TimeFlag = "0311" Or TimeFlag = "1511" Then PictureBoxClock.Image = My.Resources.Resources.Clock0311
        If TimeFlag = "0312" Or TimeFlag = "1512" Then PictureBoxClock.Image = My.Resources.Resources.Clock0312
        If TimeFlag = "0313" Or TimeFlag = "1513" Then PictureBoxClock.Image = My.Resources.Resources.Clock0313
        ' 03:14 or 15:14 shows Clock0314, one minute before the quarter-past line below.
        If TimeFlag = "0314" Or TimeFlag = "1514" Then PictureBoxClock.Image = My.Resources.Resources.Clock0314
        ' Quarter past three: "0315" and "1515" both show Clock0315.
        If TimeFlag = "0315" Or TimeFlag = "1515" Then PictureBoxClock.Image = My.Resources.Resources.Clock0315
        If TimeFlag = "0316" Or TimeFlag = "1516" Then PictureBoxClock.Image = My.Resources.Resources.Clock0316
        If TimeFlag = "0317" Or TimeFlag = "1517" Then PictureBoxClock.Image = My.Resources.Resources.Clock0317
        If TimeFlag = "0318" Or TimeFlag = "1518" Then PictureBoxClock.Image = My.Resources.Resources.Clock0318
        If TimeFlag = "0319" Or TimeFlag = "1519" Then PictureBoxClock.Image = My.Resources.Resources.Clock0319
        ' 03:20 or 15:20 gives Clock0320. A tick at 15:20:59 still builds "1520" because seconds
        ' are dropped. The picture changes on the first tick at or after 15:21:00.
        If TimeFlag = "0320" Or TimeFlag = "1520" Then PictureBoxClock.Image = My.Resources.Resources.Clock0320
        If TimeFlag = "0321" Or TimeFlag = "1521" Then PictureBoxClock.Image = My.Resources.Resources.Clock0321
        If TimeFlag = "0322" Or TimeFlag = "1522" Then PictureBoxClock.Image = My.Resources.Resources.Clock0322
        If TimeFlag = "0323" Or TimeFlag = "1523" Then PictureBoxClock.Image = My.Resources.Resources.Clock0323
        If TimeFlag = "0324" Or TimeFlag = "1524" Then PictureBoxClock.Image = My.Resources.Resources.Clock0324
        If TimeFlag = "0325" Or TimeFlag = "1525" Then PictureBoxClock.Image = My.Resources.Resources.Clock0325
        If TimeFlag = "0326" Or TimeFlag = "1526" Then PictureBoxClock.Image = My.Resources.Resources.Clock0326
        If TimeFlag = "0327" Or TimeFlag = "1527" Then PictureBoxClock.Image = My.Resources.Resources.Clock0327
        If TimeFlag = "0328" Or TimeFlag = "1528" Then PictureBoxClock.Image = My.Resources.Resources.Clock0328
        If TimeFlag = "0329" Or TimeFlag = "1529" Then PictureBoxClock.Image = My.Resources.Resources.Clock0329
        ' Half past three, "0330" and "1530" both pick Clock0330.
        If TimeFlag = "0330" Or TimeFlag = "1530" Then PictureBoxClock.Image = My.Resources.Resources.Clock0330
        If TimeFlag = "0331" Or TimeFlag = "1531" Then PictureBoxClock.Image = My.Resources.Resources.Clock0331
        If TimeFlag = "0332" Or TimeFlag = "1532" Then PictureBoxClock.Image = My.Resources.Resources.Clock0332
        If TimeFlag = "0333" Or TimeFlag = "1533" Then PictureBoxClock.Image = My.Resources.Resources.Clock0333
        If TimeFlag = "0334" Or TimeFlag = "1534" Then PictureBoxClock.Image = My.Resources.Resources.Clock0334
        If TimeFlag = "0335" Or TimeFlag = "1535" Then PictureBoxClock.Image = My.Resources.Resources.Clock0335
        If TimeFlag = "0336" Or TimeFlag = "1536" Then PictureBoxClock.Image = My.Resources.Resources.Clock0336
        If TimeFlag = "0337" Or TimeFlag = "1537" Then PictureBoxClock.Image = My.Resources.Resources.Clock0337
        ' At 03:38 the key "0338" matches the first comparison and Clock0338 is set; at 15:38 the
        ' key "1538" matches the second. The two keys cannot be confused because their hour digits
        ' differ by exactly 12.
        If TimeFlag = "0338" Or TimeFlag = "1538" Then PictureBoxClock.Image = My.Resources.Resources.Clock0338
        If TimeFlag = "0339" Or TimeFlag = "1539" Then PictureBoxClock.Image = My.Resources.Resources.Clock0339
        If TimeFlag = "0340" Or TimeFlag = "1540" Then PictureBoxClock.Image = My.Resources.Resources.Clock0340
        If TimeFlag = "0341" Or TimeFlag = "1541" Then PictureBoxClock.Image = My.Resources.Resources.Clock0341
        If TimeFlag = "0342" Or TimeFlag = "1542" Then PictureBoxClock.Image = My.Resources.Resources.Clock0342
        If TimeFlag = "0343" Or TimeFlag = "1543" Then PictureBoxClock.Image = My.Resources.Resources.Clock0343
        If TimeFlag = "0344" Or TimeFlag = "1544" Then PictureBoxClock.Image = My.Resources.Resources.Clock0344
        ' Quarter to four, 03:45 or 15:45, shows Clock0345.
        If TimeFlag = "0345" Or TimeFlag = "1545" Then PictureBoxClock.Image = My.Resources.Resources.Clock0345
        If TimeFlag = "0346" Or TimeFlag = "1546" Then PictureBoxClock.Image = My.Resources.Resources.Clock0346
        If TimeFlag = "0347" Or TimeFlag = "1547" Then PictureBoxClock.Image = My.Resources.Resources.Clock0347
        If TimeFlag = "0348" Or TimeFlag = "1548" Then PictureBoxClock.Image = My.Resources.Resources.Clock0348
        If TimeFlag = "0349" Or TimeFlag = "1549" Then PictureBoxClock.Image = My.Resources.Resources.Clock0349
        If TimeFlag = "0350" Or TimeFlag = "1550" Then PictureBoxClock.Image = My.Resources.Resources.Clock0350
        If TimeFlag = "0351" Or TimeFlag = "1551" Then PictureBoxClock.Image = My.Resources.Resources.Clock0351
        If TimeFlag = "0352" Or TimeFlag = "1552" Then PictureBoxClock.Image = My.Resources.Resources.Clock0352
        If TimeFlag = "0353" Or TimeFlag = "1553" Then PictureBoxClock.Image = My.Resources.Resources.Clock0353
        If TimeFlag = "0354" Or TimeFlag = "1554" Then PictureBoxClock.Image = My.Resources.Resources.Clock0354
        If TimeFlag = "0355" Or TimeFlag = "1555" Then PictureBoxClock.Image = My.Resources.Resources.Clock0355
        If TimeFlag = "0356" Or TimeFlag = "1556" Then PictureBoxClock.Image = My.Resources.Resources.Clock0356
        If TimeFlag = "0357" Or TimeFlag = "1557" Then PictureBoxClock.Image = My.Resources.Resources.Clock0357
        If TimeFlag = "0358" Or TimeFlag = "1558" Then PictureBoxClock.Image = My.Resources.Resources.Clock0358
        ' 03:59 or 15:59 picks Clock0359. A minute later the key becomes "0400" or "1600", which
        ' opens the hour 4 block.
        If TimeFlag = "0359" Or TimeFlag = "1559" Then PictureBoxClock.Image = My.Resources.Resources.Clock0359

        ' Hour 4 on the dial covers 04:xx and 16:xx (16 - 12 = 4). For example, 16:07 gives
        ' "1607", which picks Clock0407.
        If TimeFlag = "0400" Or TimeFlag = "1600" Then PictureBoxClock.Image = My.Resources.Resources.Clock0400
        ' At 04:01 the key is "0401" and at 16:01 it is "1601"; both show Clock0401.
        If TimeFlag = "0401" Or TimeFlag = "1601" Then PictureBoxClock.Image = My.Resources.Resources.Clock0401
        If TimeFlag = "0402" Or TimeFlag = "1602" Then PictureBoxClock.Image = My.Resources.Resources.Clock0402
        If TimeFlag = "0403" Or TimeFlag = "1603" Then PictureBoxClock.Image = My.Resources.Resources.Clock0403
        If TimeFlag = "0404" Or TimeFlag = "1604" Then PictureBoxClock.Image = My.Resources.Resources.Clock0404
        If TimeFlag = "0405" Or TimeFlag = "1605" Then PictureBoxClock.Image = My.Resources.Resources.Clock0405
        If TimeFlag = "0406" Or TimeFlag = "1606" Then PictureBoxClock.Image = My.Resources.Resources.Clock0406
        If TimeFlag = "0407" Or TimeFlag = "1607" Then PictureBoxClock.Image = My.Resources.Resources.Clock0407
        If TimeFlag = "0408" Or TimeFlag = "1608" Then PictureBoxClock.Image = My.Resources.Resources.Clock0408
        If TimeFlag = "0409" Or TimeFlag = "1609" Then PictureBoxClock.Image = My.Resources.Resources.Clock0409
        ' 04:10 or 16:10 picks Clock0410. The minute digits "10" come straight from
        ' Format(TimeNow.Minute, "00"), which leaves two-digit minutes unchanged.
        If TimeFlag = "0410" Or TimeFlag = "1610" Then PictureBoxClock.Image = My.Resources.Resources.Clock0410
        If TimeFlag = "0411" Or TimeFlag = "1611" Then PictureBoxClock.Image = My.Resources.Resources.Clock0411
        If TimeFlag = "0412" Or TimeFlag = "1612" Then PictureBoxClock.Image = My.Resources.Resources.Clock0412
        If TimeFlag = "0413" Or TimeFlag = "1613" Then PictureBoxClock.Image = My.Resources.Resources.Clock0413
        If TimeFlag = "0414" Or TimeFlag = "1614" Then PictureBoxClock.Image = My.Resources.Resources.Clock0414
        If TimeFlag = "0415" Or TimeFlag = "1615" Then PictureBoxClock.Image = My.Resources.Resources.Clock0415
        If TimeFlag = "0416" Or TimeFlag = "1616" Then PictureBoxClock.Image = My.Resources.Resources.Clock0416
        If TimeFlag = "0417" Or TimeFlag = "1617" Then PictureBoxClock.Image = My.Resources.Resources.Clock0417
        If TimeFlag = "0418" Or TimeFlag = "1618" Then PictureBoxClock.Image = My.Resources.Resources.Clock0418
        ' At 16:19 Hour is 16 and Minute is 19, giving "1619", which this line maps to Clock0419.
        ' Subtracting 12 from 16 would give the same 4, but the code reaches it only through the
        ' pairing on this line.
        If TimeFlag = "0419" Or TimeFlag = "1619" Then PictureBoxClock.Image = My.Resources.Resources.Clock0419
        If TimeFlag = "0420" Or TimeFlag = "1620" Then PictureBoxClock.Image = My.Resources.Resources.Clock0420
        If TimeFlag = "0421" Or TimeFlag = "1621" Then PictureBoxClock.Image = My.Resources.Resources.Clock0421
        If TimeFlag = "0422" Or TimeFlag = "1622" Then PictureBoxClock.Image = My.Resources.Resources.Clock0422
        If TimeFlag = "0423" Or TimeFlag = "1623" Then PictureBoxClock.Image = My.Resources.Resources.Clock0423
        If TimeFlag = "0424" Or TimeFlag = "1624" Then PictureBoxClock.Image = My.Resources.Resources.Clock0424
        If TimeFlag = "0425" Or TimeFlag = "1625" Then PictureBoxClock.Image = My.Resources.Resources.Clock0425
        If TimeFlag = "0426" Or TimeFlag = "1626" Then PictureBoxClock.Image = My.Resources.Resources.Clock0426
        If TimeFlag = "0427" Or TimeFlag = "1627" Then PictureBoxClock.Image = My.Resources.Resources.Clock0427
        If TimeFlag = "0428" Or TimeFlag = "1628" Then PictureBoxClock.Image = My.Resources.Resources.Clock0428
        If TimeFlag = "0429" Or TimeFlag = "1629" Then PictureBoxClock.Image = My.Resources.Resources.Clock0429
        ' Half past four, "0430" or "1630", maps to Clock0430.
        If TimeFlag = "0430" Or TimeFlag = "1630" Then PictureBoxClock.Image = My.Resources.Resources.Clock0430
        If TimeFlag = "0431" Or TimeFlag = "1631" Then PictureBoxClock.Image = My.Resources.Resources.Clock0431
        If TimeFlag = "0432" Or TimeFlag = "1632" Then PictureBoxClock.Image = My.Resources.Resources.Clock0432
        If TimeFlag = "0433" Or TimeFlag = "1633" Then PictureBoxClock.Image = My.Resources.Resources.Clock0433
        If TimeFlag = "0434" Or TimeFlag = "1634" Then PictureBoxClock.Image = My.Resources.Resources.Clock0434
        If TimeFlag = "0435" Or TimeFlag = "1635" Then PictureBoxClock.Image = My.Resources.Resources.Clock0435
        If TimeFlag = "0436" Or TimeFlag = "1636" Then PictureBoxClock.Image = My.Resources.Resources.Clock0436
        If TimeFlag = "0437" Or TimeFlag = "1637" Then PictureBoxClock.Image = My.Resources.Resources.Clock0437
        If TimeFlag = "0438" Or TimeFlag = "1638" Then PictureBoxClock.Image = My.Resources.Resources.Clock0438
        If TimeFlag = "0439" Or TimeFlag = "1639" Then PictureBoxClock.Image = My.Resources.Resources.Clock0439
        ' 04:40 or 16:40 picks Clock0440. With a tick interval of, say, 1000 milliseconds, this
        ' line matches about sixty times before the minute turns and the next line takes over.
        If TimeFlag = "0440" Or TimeFlag = "1640" Then PictureBoxClock.Image = My.Resources.Resources.Clock0440
        If TimeFlag = "0441" Or TimeFlag = "1641" Then PictureBoxClock.Image = My.Resources.Resources.Clock0441
        If TimeFlag = "0442" Or TimeFlag = "1642" Then PictureBoxClock.Image = My.Resources.Resources.Clock0442
        If TimeFlag = "0443" Or TimeFlag = "1643" Then PictureBoxClock.Image = My.Resources.Resources.Clock0443
        If TimeFlag = "0444" Or TimeFlag = "1644" Then PictureBoxClock.Image = My.Resources.Resources.Clock0444
        ' Quarter to five, 04:45 or 16:45, shows Clock0445.
        If TimeFlag = "0445" Or TimeFlag = "1645" Then PictureBoxClock.Image = My.Resources.Resources.Clock0445
        If TimeFlag = "0446" Or TimeFlag = "1646" Then PictureBoxClock.Image = My.Resources.Resources.Clock0446
        If TimeFlag = "0447" Or TimeFlag = "1647" Then PictureBoxClock.Image = My.Resources.Resources.Clock0447
        If TimeFlag = "0448" Or TimeFlag = "1648" Then PictureBoxClock.Image = My.Resources.Resources.Clock0448
        If TimeFlag = "0449" Or TimeFlag = "1649" Then PictureBoxClock.Image = My.Resources.Resources.Clock0449
        If TimeFlag = "0450" Or TimeFlag = "1650" Then PictureBoxClock.Image = My.Resources.Resources.Clock0450
        If TimeFlag = "0451" Or TimeFlag = "1651" Then PictureBoxClock.Image = My.Resources.Resources.Clock0451
        If TimeFlag = "0452" Or TimeFlag = "1652" Then PictureBoxClock.Image = My.Resources.Resources.Clock0452
        If TimeFlag = "0453" Or TimeFlag = "1653" Then PictureBoxClock.Image = My.Resources.Resources.Clock0453
        If TimeFlag = "0454" Or TimeFlag = "1654" Then PictureBoxClock.Image = My.Resources.Resources.Clock0454
        If TimeFlag = "0455" Or TimeFlag = "1655" Then PictureBoxClock.Image = My.Resources.Resources.Clock0455
        If TimeFlag = "0456" Or TimeFlag = "1656" Then PictureBoxClock.Image = My.Resources.Resources.Clock0456
        If TimeFlag = "0457" Or TimeFlag = "1657" Then PictureBoxClock.Image = My.Resources.Resources.Clock0457
        If TimeFlag = "0458" Or TimeFlag = "1658" Then PictureBoxClock.Image = My.Resources.Resources.Clock0458
        ' 04:59 or 16:59 shows Clock0459, the last minute of hour 4 on the dial; the following
        ' key, "0500" or "1700", belongs to the hour 5 block.
        If TimeFlag = "0459" Or TimeFlag = "1659" Then PictureBoxClock.Image = My.Resources.Resources.Clock0459

        ' Hour 5 on the dial covers 05:xx and 17:xx (17 - 12 = 5). For example, 17:30 gives
        ' "1730", which picks Clock0530.
        If TimeFlag = "0500" Or TimeFlag = "1700" Then PictureBoxClock.Image = My.Resources.Resources.Clock0500
        ' 05:01 or 17:01 gives Clock0501.
        If TimeFlag = "0501" Or TimeFlag = "1701" Then PictureBoxClock.Image = My.Resources.Resources.Clock0501
        If TimeFlag = "0502" Or TimeFlag = "1702" Then PictureBoxClock.Image = My.Resources.Resources.Clock0502
        If TimeFlag = "0503" Or TimeFlag = "1703" Then PictureBoxClock.Image = My.Resources.Resources.Clock0503
        If TimeFlag = "0504" Or TimeFlag = "1704" Then PictureBoxClock.Image = My.Resources.Resources.Clock0504
        If TimeFlag = "0505" Or TimeFlag = "1705" Then PictureBoxClock.Image = My.Resources.Resources.Clock0505
        If TimeFlag = "0506" Or TimeFlag = "1706" Then PictureBoxClock.Image = My.Resources.Resources.Clock0506
        If TimeFlag = "0507" Or TimeFlag = "1707" Then PictureBoxClock.Image = My.Resources.Resources.Clock0507
        If TimeFlag = "0508" Or TimeFlag = "1708" Then PictureBoxClock.Image = My.Resources.Resources.Clock0508
        ' At 17:09 the key is "1709", built from Hour 17 and the padded minute "09". The second
        ' comparison on this line succeeds and Clock0509 is shown.
        If TimeFlag = "0509" Or TimeFlag = "1709" Then PictureBoxClock.Image = My.Resources.Resources.Clock0509
        If TimeFlag = "0510" Or TimeFlag = "1710" Then PictureBoxClock.Image = My.Resources.Resources.Clock0510
        If TimeFlag = "0511" Or TimeFlag = "1711" Then PictureBoxClock.Image = My.Resources.Resources.Clock0511
        If TimeFlag = "0512" Or TimeFlag = "1712" Then PictureBoxClock.Image = My.Resources.Resources.Clock0512
        If TimeFlag = "0513" Or TimeFlag = "1713" Then PictureBoxClock.Image = My.Resources.Resources.Clock0513
        If TimeFlag = "0514" Or TimeFlag = "1714" Then PictureBoxClock.Image = My.Resources.Resources.Clock0514
        ' Quarter past five, "0515" or "1715", shows Clock0515.
        If TimeFlag = "0515" Or TimeFlag = "1715" Then PictureBoxClock.Image = My.Resources.Resources.Clock0515
        If TimeFlag = "0516" Or TimeFlag = "1716" Then PictureBoxClock.Image = My.Resources.Resources.Clock0516
        If TimeFlag = "0517" Or TimeFlag = "1717" Then PictureBoxClock.Image = My.Resources.Resources.Clock0517
        If TimeFlag = "0518" Or TimeFlag = "1718" Then PictureBoxClock.Image = My.Resources.Resources.Clock0518
        If TimeFlag = "0519" Or TimeFlag = "1719" Then PictureBoxClock.Image = My.Resources.Resources.Clock0519
        If TimeFlag = "0520" Or TimeFlag = "1720" Then PictureBoxClock.Image = My.Resources.Resources.Clock0520
        If TimeFlag = "0521" Or TimeFlag = "1721" Then PictureBoxClock.Image = My.Resources.Resources.Clock0521
        If TimeFlag = "0522" Or TimeFlag = "1722" Then PictureBoxClock.Image = My.Resources.Resources.Clock0522
        If TimeFlag = "0523" Or TimeFlag = "1723" Then PictureBoxClock.Image = My.Resources.Resources.Clock0523
        If TimeFlag = "0524" Or TimeFlag = "1724" Then PictureBoxClock.Image = My.Resources.Resources.Clock0524
        ' 05:25 or 17:25 picks Clock0525. The image name here repeats the morning key's four
        ' digits exactly. That holds for every dial hour except 12, where the morning key starts
        ' "00" but the image name starts "12".
        If TimeFlag = "0525" Or TimeFlag = "1725" Then PictureBoxClock.Image = My.Resources.Resources.Clock0525
        If TimeFlag = "0526" Or TimeFlag = "1726" Then PictureBoxClock.Image = My.Resources.Resources.Clock0526
        If TimeFlag = "0527" Or TimeFlag = "1727" Then PictureBoxClock.Image = My.Resources.Resources.Clock0527
        If TimeFlag = "0528" Or TimeFlag = "1728" Then PictureBoxClock.Image = My.Resources.Resources.Clock0528
        If TimeFlag = "0529" Or TimeFlag = "1729" Then PictureBoxClock.Image = My.Resources.Resources.Clock0529
        If TimeFlag = "0530" Or TimeFlag = "1730" Then PictureBoxClock.Image = My.Resources.Resources.Clock0530
        If TimeFlag = "0531" Or TimeFlag = "1731" Then PictureBoxClock.Image = My.Resources.Resources.Clock0531
        If TimeFlag = "0532" Or TimeFlag = "1732" Then PictureBoxClock.Image = My.Resources.Resources.Clock0532
        If TimeFlag = "0533" Or TimeFlag = "1733" Then PictureBoxClock.Image = My.Resources.Resources.Clock0533
        If TimeFlag = "0534" Or TimeFlag = "1734" Then PictureBoxClock.Image = My.Resources.Resources.Clock0534
        If TimeFlag = "0535" Or TimeFlag = "1735" Then PictureBoxClock.Image = My.Resources.Resources.Clock0535
        If TimeFlag = "0536" Or TimeFlag = "1736" Then PictureBoxClock.Image = My.Resources.Resources.Clock0536
        If TimeFlag = "0537" Or TimeFlag = "1737" Then PictureBoxClock.Image = My.Resources.Resources.Clock0537
        If TimeFlag = "0538" Or TimeFlag = "1738" Then PictureBoxClock.Image = My.Resources.Resources.Clock0538
        If TimeFlag = "0539" Or TimeFlag = "1739" Then PictureBoxClock.Image = My.Resources.Resources.Clock0539
        ' 05:40 or 17:40 picks Clock0540.
        If TimeFlag = "0540" Or TimeFlag = "1740" Then PictureBoxClock.Image = My.Resources.Resources.Clock0540
        If TimeFlag = "0541" Or TimeFlag = "1741" Then PictureBoxClock.Image = My.Resources.Resources.Clock0541
        If TimeFlag = "0542" Or TimeFlag = "1742" Then PictureBoxClock.Image = My.Resources.Resources.Clock0542
        If TimeFlag = "0543" Or TimeFlag = "1743" Then PictureBoxClock.Image = My.Resources.Resources.Clock0543
        If TimeFlag = "0544" Or TimeFlag = "1744" Then PictureBoxClock.Image = My.Resources.Resources.Clock0544
        If TimeFlag = "0545" Or TimeFlag = "1745" Then PictureBoxClock.Image = My.Resources.Resources.Clock0545
        If TimeFlag = "0546" Or TimeFlag = "1746" Then PictureBoxClock.Image = My.Resources.Resources.Clock0546
        If TimeFlag = "0547" Or TimeFlag = "1747" Then PictureBoxClock.Image = My.Resources.Resources.Clock0547
        If TimeFlag = "0548" Or TimeFlag = "1748" Then PictureBoxClock.Image = My.Resources.Resources.Clock0548
        If TimeFlag = "0549" Or TimeFlag = "1749" Then PictureBoxClock.Image = My.Resources.Resources.Clock0549
        ' 05:50 or 17:50 shows Clock0550, ten minutes before the list moves to hour 6.
        If TimeFlag = "0550" Or TimeFlag = "1750" Then PictureBoxClock.Image = My.Resources.Resources.Clock0550
        If TimeFlag = "0551" Or TimeFlag = "1751" Then PictureBoxClock.Image = My.Resources.Resources.Clock0551
        If TimeFlag = "0552" Or TimeFlag = "1752" Then PictureBoxClock.Image = My.Resources.Resources.Clock0552
        If TimeFlag = "0553" Or TimeFlag = "1753" Then PictureBoxClock.Image = My.Resources.Resources.Clock0553
        If TimeFlag = "0554" Or TimeFlag = "1754" Then PictureBoxClock.Image = My.Resources.Resources.Clock0554
        If TimeFlag = "0555" Or TimeFlag = "1755" Then PictureBoxClock.Image = My.Resources.Resources.Clock0555
        If TimeFlag = "0556" Or TimeFlag = "1756" Then PictureBoxClock.Image = My.Resources.Resources.Clock0556
        If TimeFlag = "0557" Or TimeFlag = "1757" Then PictureBoxClock.Image = My.Resources.Resources.Clock0557
        If TimeFlag = "0558" Or TimeFlag = "1758" Then PictureBoxClock.Image = My.Resources.Resources.Clock0558
        ' 05:59 or 17:59 shows Clock0559. The next minute is 06:00 or 18:00, keys "0600" and
        ' "1800".
        If TimeFlag = "0559" Or TimeFlag = "1759" Then PictureBoxClock.Image = My.Resources.Resources.Clock0559

        ' Hour 6 on the dial covers 06:xx and 18:xx (18 - 12 = 6). For example, 18:00 gives
        ' "1800", which picks Clock0600.
        If TimeFlag = "0600" Or TimeFlag = "1800" Then PictureBoxClock.Image = My.Resources.Resources.Clock0600
        ' 06:01 or 18:01 gives Clock0601.
        If TimeFlag = "0601" Or TimeFlag = "1801" Then PictureBoxClock.Image = My.Resources.Resources.Clock0601
        If TimeFlag = "0602" Or TimeFlag = "1802" Then PictureBoxClock.Image = My.Resources.Resources.Clock0602
        If TimeFlag = "0603" Or TimeFlag = "1803" Then PictureBoxClock.Image = My.Resources.Resources.Clock0603
        If TimeFlag = "0604" Or TimeFlag = "1804" Then PictureBoxClock.Image = My.Resources.Resources.Clock0604
        If TimeFlag = "0605" Or TimeFlag = "1805" Then PictureBoxClock.Image = My.Resources.Resources.Clock0605
        If TimeFlag = "0606" Or TimeFlag = "1806" Then PictureBoxClock.Image = My.Resources.Resources.Clock0606
        If TimeFlag = "0607" Or TimeFlag = "1807" Then PictureBoxClock.Image = My.Resources.Resources.Clock0607
        ' At 18:08 Hour is 18 and Minute is 8, padded to "08", so the key is "1808" and this line
        ' shows Clock0608.
        If TimeFlag = "0608" Or TimeFlag = "1808" Then PictureBoxClock.Image = My.Resources.Resources.Clock0608
        If TimeFlag = "0609" Or TimeFlag = "1809" Then PictureBoxClock.Image = My.Resources.Resources.Clock0609
        If TimeFlag = "0610" Or TimeFlag = "1810" Then PictureBoxClock.Image = My.Resources.Resources.Clock0610
        If TimeFlag = "0611" Or TimeFlag = "1811" Then PictureBoxClock.Image = My.Resources.Resources.Clock0611
        If TimeFlag = "0612" Or TimeFlag = "1812" Then PictureBoxClock.Image = My.Resources.Resources.Clock0612
        If TimeFlag = "0613" Or TimeFlag = "1813" Then PictureBoxClock.Image = My.Resources.Resources.Clock0613
        If TimeFlag = "0614" Or TimeFlag = "1814" Then PictureBoxClock.Image = My.Resources.Resources.Clock0614
        ' Quarter past six, "0615" or "1815", shows Clock0615.
        If TimeFlag = "0615" Or TimeFlag = "1815" Then PictureBoxClock.Image = My.Resources.Resources.Clock0615
        If TimeFlag = "0616" Or TimeFlag = "1816" Then PictureBoxClock.Image = My.Resources.Resources.Clock0616
        If TimeFlag = "0617" Or TimeFlag = "1817" Then PictureBoxClock.Image = My.Resources.Resources.Clock0617
        If TimeFlag = "0618" Or TimeFlag = "1818" Then PictureBoxClock.Image = My.Resources.Resources.Clock0618
        If TimeFlag = "0619" Or TimeFlag = "1819" Then PictureBoxClock.Image = My.Resources.Resources.Clock0619
        If TimeFlag = "0620" Or TimeFlag = "1820" Then PictureBoxClock.Image = My.Resources.Resources.Clock0620
        If TimeFlag = "0621" Or TimeFlag = "1821" Then PictureBoxClock.Image = My.Resources.Resources.Clock0621
        If TimeFlag = "0622" Or TimeFlag = "1822" Then PictureBoxClock.Image = My.Resources.Resources.Clock0622
        If TimeFlag = "0623" Or TimeFlag = "1823" Then PictureBoxClock.Image = My.Resources.Resources.Clock0623
        If TimeFlag = "0624" Or TimeFlag = "1824" Then PictureBoxClock.Image = My.Resources.Resources.Clock0624
        If TimeFlag = "0625" Or TimeFlag = "1825" Then PictureBoxClock.Image = My.Resources.Resources.Clock0625
        If TimeFlag = "0626" Or TimeFlag = "1826" Then PictureBoxClock.Image = My.Resources.Resources.Clock0626
        If TimeFlag = "0627" Or TimeFlag = "1827" Then PictureBoxClock.Image = My.Resources.Resources.Clock0627
        If TimeFlag = "0628" Or TimeFlag = "1828" Then PictureBoxClock.Image = My.Resources.Resources.Clock0628
        If TimeFlag = "0629" Or TimeFlag = "1829" Then PictureBoxClock.Image = My.Resources.Resources.Clock0629
        ' Half past six, "0630" and "1830" both pick Clock0630.
        If TimeFlag = "0630" Or TimeFlag = "1830" Then PictureBoxClock.Image = My.Resources.Resources.Clock0630
        If TimeFlag = "0631" Or TimeFlag = "1831" Then PictureBoxClock.Image = My.Resources.Resources.Clock0631
        If TimeFlag = "0632" Or TimeFlag = "1832" Then PictureBoxClock.Image = My.Resources.Resources.Clock0632
        If TimeFlag = "0633" Or TimeFlag = "1833" Then PictureBoxClock.Image = My.Resources.Resources.Clock0633
        If TimeFlag = "0634" Or TimeFlag = "1834" Then PictureBoxClock.Image = My.Resources.Resources.Clock0634
        If TimeFlag = "0635" Or TimeFlag = "1835" Then PictureBoxClock.Image = My.Resources.Resources.Clock0635
        If TimeFlag = "0636" Or TimeFlag = "1836" Then PictureBoxClock.Image = My.Resources.Resources.Clock0636
        If TimeFlag = "0637" Or TimeFlag = "1837" Then PictureBoxClock.Image = My.Resources.Resources.Clock0637
        ' At 06:38 the first comparison matches "0638". At 18:38 the key "1838" fails it and
        ' matches the second, so both halves of the day land on Clock0638.
        If TimeFlag = "0638" Or TimeFlag = "1838" Then PictureBoxClock.Image = My.Resources.Resources.Clock0638
        If TimeFlag = "0639" Or TimeFlag = "1839" Then PictureBoxClock.Image = My.Resources.Resources.Clock0639
        If TimeFlag = "0640" Or TimeFlag = "1840" Then PictureBoxClock.Image = My.Resources.Resources.Clock0640
        If TimeFlag = "0641" Or TimeFlag = "1841" Then PictureBoxClock.Image = My.Resources.Resources.Clock0641
        If TimeFlag = "0642" Or TimeFlag = "1842" Then PictureBoxClock.Image = My.Resources.Resources.Clock0642
        If TimeFlag = "0643" Or TimeFlag = "1843" Then PictureBoxClock.Image = My.Resources.Resources.Clock0643
        If TimeFlag = "0644" Or TimeFlag = "1844" Then PictureBoxClock.Image = My.Resources.Resources.Clock0644
        ' Quarter to seven, 06:45 or 18:45, shows Clock0645.
        If TimeFlag = "0645" Or TimeFlag = "1845" Then PictureBoxClock.Image = My.Resources.Resources.Clock0645
        If TimeFlag = "0646" Or TimeFlag = "1846" Then PictureBoxClock.Image = My.Resources.Resources.Clock0646
        If TimeFlag = "0647" Or TimeFlag = "1847" Then PictureBoxClock.Image = My.Resources.Resources.Clock0647
        If TimeFlag = "0648" Or TimeFlag = "1848" Then PictureBoxClock.Image = My.Resources.Resources.Clock0648
        If TimeFlag = "0649" Or TimeFlag = "1849" Then PictureBoxClock.Image = My.Resources.Resources.Clock0649
        If TimeFlag = "0650" Or TimeFlag = "1850" Then PictureBoxClock.Image = My.Resources.Resources.Clock0650
        If TimeFlag = "0651" Or TimeFlag = "1851" Then PictureBoxClock.Image = My.Resources.Resources.Clock0651
        If TimeFlag = "0652" Or TimeFlag = "1852" Then PictureBoxClock.Image = My.Resources.Resources.Clock0652
        If TimeFlag = "0653" Or TimeFlag = "1853" Then PictureBoxClock.Image = My.Resources.Resources.Clock0653
        If TimeFlag = "0654" Or TimeFlag = "1854" Then PictureBoxClock.Image = My.Resources.Resources.Clock0654
        If TimeFlag = "0655" Or TimeFlag = "1855" Then PictureBoxClock.Image = My.Resources.Resources.Clock0655
        If TimeFlag = "0656" Or TimeFlag = "1856" Then PictureBoxClock.Image = My.Resources.Resources.Clock0656
        If TimeFlag = "0657" Or TimeFlag = "1857" Then PictureBoxClock.Image = My.Resources.Resources.Clock0657
        If TimeFlag = "0658" Or TimeFlag = "1858" Then PictureBoxClock.Image = My.Resources.Resources.Clock0658
        ' 06:59 or 18:59 shows Clock0659, one minute before the hour 7 block.
        If TimeFlag = "0659" Or TimeFlag = "1859" Then PictureBoxClock.Image = My.Resources.Resources.Clock0659

        ' Hour 7 on the dial covers 07:xx and 19:xx (19 - 12 = 7). For example, 19:19 gives
        ' "1919", which picks Clock0719.
        If TimeFlag = "0700" Or TimeFlag = "1900" Then PictureBoxClock.Image = My.Resources.Resources.Clock0700
        ' 07:01 or 19:01 gives Clock0701.
        If TimeFlag = "0701" Or TimeFlag = "1901" Then PictureBoxClock.Image = My.Resources.Resources.Clock0701
        If TimeFlag = "0702" Or TimeFlag = "1902" Then PictureBoxClock.Image = My.Resources.Resources.Clock0702
        If TimeFlag = "0703" Or TimeFlag = "1903" Then PictureBoxClock.Image = My.Resources.Resources.Clock0703
        If TimeFlag = "0704" Or TimeFlag = "1904" Then PictureBoxClock.Image = My.Resources.Resources.Clock0704
        ' The morning key "0705" lands here and shows Clock0705; 19:05 builds "1905" and shows the
        ' same image through the second comparison.
        If TimeFlag = "0705" Or TimeFlag = "1905" Then PictureBoxClock.Image = My.Resources.Resources.Clock0705
        If TimeFlag = "0706" Or TimeFlag = "1906" Then PictureBoxClock.Image = My.Resources.Resources.Clock0706
        If TimeFlag = "0707" Or TimeFlag = "1907" Then PictureBoxClock.Image = My.Resources.Resources.Clock0707
        If TimeFlag = "0708" Or TimeFlag = "1908" Then PictureBoxClock.Image = My.Resources.Resources.Clock0708
        If TimeFlag = "0709" Or TimeFlag = "1909" Then PictureBoxClock.Image = My.Resources.Resources.Clock0709
        If TimeFlag = "0710" Or TimeFlag = "1910" Then PictureBoxClock.Image = My.Resources.Resources.Clock0710
        If TimeFlag = "0711" Or TimeFlag = "1911" Then PictureBoxClock.Image = My.Resources.Resources.Clock0711
        If TimeFlag = "0712" Or TimeFlag = "1912" Then PictureBoxClock.Image = My.Resources.Resources.Clock0712
        ' At 19:13 Hour is 19 and Minute is 13, so TimeFlag is "1913". Only this line lists that
        ' key, and it sets Clock0713.
        If TimeFlag = "0713" Or TimeFlag = "1913" Then PictureBoxClock.Image = My.Resources.Resources.Clock0713
        If TimeFlag = "0714" Or TimeFlag = "1914" Then PictureBoxClock.Image = My.Resources.Resources.Clock0714
        If TimeFlag = "0715" Or TimeFlag = "1915" Then PictureBoxClock.Image = My.Resources.Resources.Clock0715
        If TimeFlag = "0716" Or TimeFlag = "1916" Then PictureBoxClock.Image = My.Resources.Resources.Clock0716
        If TimeFlag = "0717" Or TimeFlag = "1917" Then PictureBoxClock.Image = My.Resources.Resources.Clock0717
        If TimeFlag = "0718" Or TimeFlag = "1918" Then PictureBoxClock.Image = My.Resources.Resources.Clock0718
        If TimeFlag = "0719" Or TimeFlag = "1919" Then PictureBoxClock.Image = My.Resources.Resources.Clock0719
        If TimeFlag = "0720" Or TimeFlag = "1920" Then PictureBoxClock.Image = My.Resources.Resources.Clock0720
        If TimeFlag = "0721" Or TimeFlag = "1921" Then PictureBoxClock.Image = My.Resources.Resources.Clock0721
        If TimeFlag = "0722" Or TimeFlag = "1922" Then PictureBoxClock.Image = My.Resources.Resources.Clock0722
        If TimeFlag = "0723" Or TimeFlag = "1923" Then PictureBoxClock.Image = My.Resources.Resources.Clock0723
        If TimeFlag = "0724" Or TimeFlag = "1924" Then PictureBoxClock.Image = My.Resources.Resources.Clock0724
        If TimeFlag = "0725" Or TimeFlag = "1925" Then PictureBoxClock.Image = My.Resources.Resources.Clock0725
        If TimeFlag = "0726" Or TimeFlag = "1926" Then PictureBoxClock.Image = My.Resources.Resources.Clock0726
        If TimeFlag = "0727" Or TimeFlag = "1927" Then PictureBoxClock.Image = My.Resources.Resources.Clock0727
        If TimeFlag = "0728" Or TimeFlag = "1928" Then PictureBoxClock.Image = My.Resources.Resources.Clock0728
        If TimeFlag = "0729" Or TimeFlag = "1929" Then PictureBoxClock.Image = My.Resources.Resources.Clock0729
        ' Half past seven, "0730" or "1930", picks Clock0730.
        If TimeFlag = "0730" Or TimeFlag = "1930" Then PictureBoxClock.Image = My.Resources.Resources.Clock0730
        If TimeFlag = "0731" Or TimeFlag = "1931" Then PictureBoxClock.Image = My.Resources.Resources.Clock0731
        If TimeFlag = "0732" Or TimeFlag = "1932" Then PictureBoxClock.Image = My.Resources.Resources.Clock0732
        If TimeFlag = "0733" Or TimeFlag = "1933" Then PictureBoxClock.Image = My.Resources.Resources.Clock0733
        If TimeFlag = "0734" Or TimeFlag = "1934" Then PictureBoxClock.Image = My.Resources.Resources.Clock0734
        If TimeFlag = "0735" Or TimeFlag = "1935" Then PictureBoxClock.Image = My.Resources.Resources.Clock0735
        If TimeFlag = "0736" Or TimeFlag = "1936" Then PictureBoxClock.Image = My.Resources.Resources.Clock0736
        If TimeFlag = "0737" Or TimeFlag = "1937" Then PictureBoxClock.Image = My.Resources.Resources.Clock0737
        ' 07:38 or 19:38 picks Clock0738. A tick in this minute that finds Clock0738 already
        ' showing still runs the assignment, because the new image is never compared with the
        ' current one before it is set.
        If TimeFlag = "0738" Or TimeFlag = "1938" Then PictureBoxClock.Image = My.Resources.Resources.Clock0738
        If TimeFlag = "0739" Or TimeFlag = "1939" Then PictureBoxClock.Image = My.Resources.Resources.Clock0739
        If TimeFlag = "0740" Or TimeFlag = "1940" Then PictureBoxClock.Image = My.Resources.Resources.Clock0740
        If TimeFlag = "0741" Or TimeFlag = "1941" Then PictureBoxClock.Image = My.Resources.Resources.Clock0741
        If TimeFlag = "0742" Or TimeFlag = "1942" Then PictureBoxClock.Image = My.Resources.Resources.Clock0742
        If TimeFlag = "0743" Or TimeFlag = "1943" Then PictureBoxClock.Image = My.Resources.Resources.Clock0743
        If TimeFlag = "0744" Or TimeFlag = "1944" Then PictureBoxClock.Image = My.Resources.Resources.Clock0744
        ' Quarter to eight, 07:45 or 19:45, shows Clock0745.
        If TimeFlag = "0745" Or TimeFlag = "1945" Then PictureBoxClock.Image = My.Resources.Resources.Clock0745
        If TimeFlag = "0746" Or TimeFlag = "1946" Then PictureBoxClock.Image = My.Resources.Resources.Clock0746
        If TimeFlag = "0747" Or TimeFlag = "1947" Then PictureBoxClock.Image = My.Resources.Resources.Clock0747
        If TimeFlag = "0748" Or TimeFlag = "1948" Then PictureBoxClock.Image = My.Resources.Resources.Clock0748
        If TimeFlag = "0749" Or TimeFlag = "1949" Then PictureBoxClock.Image = My.Resources.Resources.Clock0749
        If TimeFlag = "0750" Or TimeFlag = "1950" Then PictureBoxClock.Image = My.Resources.Resources.Clock0750
        If TimeFlag = "0751" Or TimeFlag = "1951" Then PictureBoxClock.Image = My.Resources.Resources.Clock0751
        If TimeFlag = "0752" Or TimeFlag = "1952" Then PictureBoxClock.Image = My.Resources.Resources.Clock0752
        If TimeFlag = "0753" Or TimeFlag = "1953" Then PictureBoxClock.Image = My.Resources.Resources.Clock0753
        If TimeFlag = "0754" Or TimeFlag = "1954" Then PictureBoxClock.Image = My.Resources.Resources.Clock0754
        If TimeFlag = "0755" Or TimeFlag = "1955" Then PictureBoxClock.Image = My.Resources.Resources.Clock0755
        If TimeFlag = "0756" Or TimeFlag = "1956" Then PictureBoxClock.Image = My.Resources.Resources.Clock0756
        If TimeFlag = "0757" Or TimeFlag = "1957" Then PictureBoxClock.Image = My.Resources.Resources.Clock0757
        If TimeFlag = "0758" Or TimeFlag = "1958" Then PictureBoxClock.Image = My.Resources.Resources.Clock0758
        ' 07:59 or 19:59 shows Clock0759. The next key, "0800" or "2000", begins the hour 8 block.
        If TimeFlag = "0759" Or TimeFlag = "1959" Then PictureBoxClock.Image = My.Resources.Resources.Clock0759

        ' Hour 8 on the dial covers 08:xx and 20:xx (20 - 12 = 8). The keys "2000" to "2059" are
        ' times of day, 20:00 to 20:59, not years. For example, 20:45 gives "2045", which picks
        ' Clock0845.
        If TimeFlag = "0800" Or TimeFlag = "2000" Then PictureBoxClock.Image = My.Resources.Resources.Clock0800
        ' 08:01 or 20:01 gives Clock0801.
        If TimeFlag = "0801" Or TimeFlag = "2001" Then PictureBoxClock.Image = My.Resources.Resources.Clock0801
        If TimeFlag = "0802" Or TimeFlag = "2002" Then PictureBoxClock.Image = My.Resources.Resources.Clock0802
        If TimeFlag = "0803" Or TimeFlag = "2003" Then PictureBoxClock.Image = My.Resources.Resources.Clock0803
        If TimeFlag = "0804" Or TimeFlag = "2004" Then PictureBoxClock.Image = My.Resources.Resources.Clock0804
        If TimeFlag = "0805" Or TimeFlag = "2005" Then PictureBoxClock.Image = My.Resources.Resources.Clock0805
        If TimeFlag = "0806" Or TimeFlag = "2006" Then PictureBoxClock.Image = My.Resources.Resources.Clock0806
        If TimeFlag = "0807" Or TimeFlag = "2007" Then PictureBoxClock.Image = My.Resources.Resources.Clock0807
        If TimeFlag = "0808" Or TimeFlag = "2008" Then PictureBoxClock.Image = My.Resources.Resources.Clock0808
        If TimeFlag = "0809" Or TimeFlag = "2009" Then PictureBoxClock.Image = My.Resources.Resources.Clock0809
        ' At 08:10 Hour is 8 and Minute is 10, joined as "0810"; at 20:10 the key is "2010". Both
        ' match this line and show Clock0810.
        If TimeFlag = "0810" Or TimeFlag = "2010" Then PictureBoxClock.Image = My.Resources.Resources.Clock0810
        If TimeFlag = "0811" Or TimeFlag = "2011" Then PictureBoxClock.Image = My.Resources.Resources.Clock0811
        If TimeFlag = "0812" Or TimeFlag = "2012" Then PictureBoxClock.Image = My.Resources.Resources.Clock0812
        If TimeFlag = "0813" Or TimeFlag = "2013" Then PictureBoxClock.Image = My.Resources.Resources.Clock0813
        If TimeFlag = "0814" Or TimeFlag = "2014" Then PictureBoxClock.Image = My.Resources.Resources.Clock0814
        ' Quarter past eight, "0815" or "2015", shows Clock0815.
        If TimeFlag = "0815" Or TimeFlag = "2015" Then PictureBoxClock.Image = My.Resources.Resources.Clock0815
        If TimeFlag = "0816" Or TimeFlag = "2016" Then PictureBoxClock.Image = My.Resources.Resources.Clock0816
        If TimeFlag = "0817" Or TimeFlag = "2017" Then PictureBoxClock.Image = My.Resources.Resources.Clock0817
        If TimeFlag = "0818" Or TimeFlag = "2018" Then PictureBoxClock.Image = My.Resources.Resources.Clock0818
        If TimeFlag = "0819" Or TimeFlag = "2019" Then PictureBoxClock.Image = My.Resources.Resources.Clock0819
        If TimeFlag = "0820" Or TimeFlag = "2020" Then PictureBoxClock.Image = My.Resources.Resources.Clock0820
        If TimeFlag = "0821" Or TimeFlag = "2021" Then PictureBoxClock.Image = My.Resources.Resources.Clock0821
        If TimeFlag = "0822" Or TimeFlag = "2022" Then PictureBoxClock.Image = My.Resources.Resources.Clock0822
        If TimeFlag = "0823" Or TimeFlag = "2023" Then PictureBoxClock.Image = My.Resources.Resources.Clock0823
        If TimeFlag = "0824" Or TimeFlag = "2024" Then PictureBoxClock.Image = My.Resources.Resources.Clock0824
        If TimeFlag = "0825" Or TimeFlag = "2025" Then PictureBoxClock.Image = My.Resources.Resources.Clock0825
        If TimeFlag = "0826" Or TimeFlag = "2026" Then PictureBoxClock.Image = My.Resources.Resources.Clock0826
        If TimeFlag = "0827" Or TimeFlag = "2027" Then PictureBoxClock.Image = My.Resources.Resources.Clock0827
        If TimeFlag = "0828" Or TimeFlag = "2028" Then PictureBoxClock.Image = My.Resources.Resources.Clock0828
        If TimeFlag = "0829" Or TimeFlag = "2029" Then PictureBoxClock.Image = My.Resources.Resources.Clock0829
        ' Half past eight, 08:30 or 20:30, picks Clock0830.
        If TimeFlag = "0830" Or TimeFlag = "2030" Then PictureBoxClock.Image = My.Resources.Resources.Clock0830
        If TimeFlag = "0831" Or TimeFlag = "2031" Then PictureBoxClock.Image = My.Resources.Resources.Clock0831
        If TimeFlag = "0832" Or TimeFlag = "2032" Then PictureBoxClock.Image = My.Resources.Resources.Clock0832
        If TimeFlag = "0833" Or TimeFlag = "2033" Then PictureBoxClock.Image = My.Resources.Resources.Clock0833
        If TimeFlag = "0834" Or TimeFlag = "2034" Then PictureBoxClock.Image = My.Resources.Resources.Clock0834
        If TimeFlag = "0835" Or TimeFlag = "2035" Then PictureBoxClock.Image = My.Resources.Resources.Clock0835
        If TimeFlag = "0836" Or TimeFlag = "2036" Then PictureBoxClock.Image = My.Resources.Resources.Clock0836
        If TimeFlag = "0837" Or TimeFlag = "2037" Then PictureBoxClock.Image = My.Resources.Resources.Clock0837
        If TimeFlag = "0838" Or TimeFlag = "2038" Then PictureBoxClock.Image = My.Resources.Resources.Clock0838
        If TimeFlag = "0839" Or TimeFlag = "2039" Then PictureBoxClock.Image = My.Resources.Resources.Clock0839
        If TimeFlag = "0840" Or TimeFlag = "2040" Then PictureBoxClock.Image = My.Resources.Resources.Clock0840
        If TimeFlag = "0841" Or TimeFlag = "2041" Then PictureBoxClock.Image = My.Resources.Resources.Clock0841
        If TimeFlag = "0842" Or TimeFlag = "2042" Then PictureBoxClock.Image = My.Resources.Resources.Clock0842
        If TimeFlag = "0843" Or TimeFlag = "2043" Then PictureBoxClock.Image = My.Resources.Resources.Clock0843
        ' 08:44 or 20:44 shows Clock0844.
        If TimeFlag = "0844" Or TimeFlag = "2044" Then PictureBoxClock.Image = My.Resources.Resources.Clock0844
        If TimeFlag = "0845" Or TimeFlag = "2045" Then PictureBoxClock.Image = My.Resources.Resources.Clock0845
        If TimeFlag = "0846" Or TimeFlag = "2046" Then PictureBoxClock.Image = My.Resources.Resources.Clock0846
        If TimeFlag = "0847" Or TimeFlag = "2047" Then PictureBoxClock.Image = My.Resources.Resources.Clock0847
        If TimeFlag = "0848" Or TimeFlag = "2048" Then PictureBoxClock.Image = My.Resources.Resources.Clock0848
        If TimeFlag = "0849" Or TimeFlag = "2049" Then PictureBoxClock.Image = My.Resources.Resources.Clock0849
        If TimeFlag = "0850" Or TimeFlag = "2050" Then PictureBoxClock.Image = My.Resources.Resources.Clock0850
        If TimeFlag = "0851" Or TimeFlag = "2051" Then PictureBoxClock.Image = My.Resources.Resources.Clock0851
        If TimeFlag = "0852" Or TimeFlag = "2052" Then PictureBoxClock.Image = My.Resources.Resources.Clock0852
        If TimeFlag = "0853" Or TimeFlag = "2053" Then PictureBoxClock.Image = My.Resources.Resources.Clock0853
        If TimeFlag = "0854" Or TimeFlag = "2054" Then PictureBoxClock.Image = My.Resources.Resources.Clock0854
        If TimeFlag = "0855" Or TimeFlag = "2055" Then PictureBoxClock.Image = My.Resources.Resources.Clock0855
        If TimeFlag = "0856" Or TimeFlag = "2056" Then PictureBoxClock.Image = My.Resources.Resources.Clock0856
        If TimeFlag = "0857" Or TimeFlag = "2057" Then PictureBoxClock.Image = My.Resources.Resources.Clock0857
        If TimeFlag = "0858" Or TimeFlag = "2058" Then PictureBoxClock.Image = My.Resources.Resources.Clock0858
        ' 08:59 or 20:59 shows Clock0859, the last minute before the hour 9 block.
        If TimeFlag = "0859" Or TimeFlag = "2059" Then PictureBoxClock.Image = My.Resources.Resources.Clock0859

        ' Hour 9 on the dial covers 09:xx and 21:xx (21 - 12 = 9). For example, 21:10 gives
        ' "2110", which picks Clock0910.
        If TimeFlag = "0900" Or TimeFlag = "2100" Then PictureBoxClock.Image = My.Resources.Resources.Clock0900
        ' 09:01 or 21:01 gives Clock0901.
        If TimeFlag = "0901" Or TimeFlag = "2101" Then PictureBoxClock.Image = My.Resources.Resources.Clock0901
        If TimeFlag = "0902" Or TimeFlag = "2102" Then PictureBoxClock.Image = My.Resources.Resources.Clock0902
        If TimeFlag = "0903" Or TimeFlag = "2103" Then PictureBoxClock.Image = My.Resources.Resources.Clock0903
        If TimeFlag = "0904" Or TimeFlag = "2104" Then PictureBoxClock.Image = My.Resources.Resources.Clock0904
        If TimeFlag = "0905" Or TimeFlag = "2105" Then PictureBoxClock.Image = My.Resources.Resources.Clock0905
        ' At 21:06 the key is "2106" and this line sets Clock0906. The morning key "0906" is
        ' tested first on the same line and fails at that time.
        If TimeFlag = "0906" Or TimeFlag = "2106" Then PictureBoxClock.Image = My.Resources.Resources.Clock0906
        If TimeFlag = "0907" Or TimeFlag = "2107" Then PictureBoxClock.Image = My.Resources.Resources.Clock0907
        If TimeFlag = "0908" Or TimeFlag = "2108" Then PictureBoxClock.Image = My.Resources.Resources.Clock0908
        If TimeFlag = "0909" Or TimeFlag = "2109" Then PictureBoxClock.Image = My.Resources.Resources.Clock0909
        If TimeFlag = "0910" Or TimeFlag = "2110" Then PictureBoxClock.Image = My.Resources.Resources.Clock0910
        If TimeFlag = "0911" Or TimeFlag = "2111" Then PictureBoxClock.Image = My.Resources.Resources.Clock0911
        If TimeFlag = "0912" Or TimeFlag = "2112" Then PictureBoxClock.Image = My.Resources.Resources.Clock0912
        If TimeFlag = "0913" Or TimeFlag = "2113" Then PictureBoxClock.Image = My.Resources.Resources.Clock0913
        If TimeFlag = "0914" Or TimeFlag = "2114" Then PictureBoxClock.Image = My.Resources.Resources.Clock0914
        ' Quarter past nine, "0915" or "2115", shows Clock0915.
        If TimeFlag = "0915" Or TimeFlag = "2115" Then PictureBoxClock.Image = My.Resources.Resources.Clock0915
        If TimeFlag = "0916" Or TimeFlag = "2116" Then PictureBoxClock.Image = My.Resources.Resources.Clock0916
        If TimeFlag = "0917" Or TimeFlag = "2117" Then PictureBoxClock.Image = My.Resources.Resources.Clock0917
        If TimeFlag = "0918" Or TimeFlag = "2118" Then PictureBoxClock.Image = My.Resources.Resources.Clock0918
        If TimeFlag = "0919" Or TimeFlag = "2119" Then PictureBoxClock.Image = My.Resources.Resources.Clock0919
        If TimeFlag = "0920" Or TimeFlag = "2120" Then PictureBoxClock.Image = My.Resources.Resources.Clock0920
        If TimeFlag = "0921" Or TimeFlag = "2121" Then PictureBoxClock.Image = My.Resources.Resources.Clock0921
        If TimeFlag = "0922" Or TimeFlag = "2122" Then PictureBoxClock.Image = My.Resources.Resources.Clock0922
        If TimeFlag = "0923" Or TimeFlag = "2123" Then PictureBoxClock.Image = My.Resources.Resources.Clock0923
        If TimeFlag = "0924" Or TimeFlag = "2124" Then PictureBoxClock.Image = My.Resources.Resources.Clock0924
        If TimeFlag = "0925" Or TimeFlag = "2125" Then PictureBoxClock.Image = My.Resources.Resources.Clock0925
        If TimeFlag = "0926" Or TimeFlag = "2126" Then PictureBoxClock.Image = My.Resources.Resources.Clock0926
        If TimeFlag = "0927" Or TimeFlag = "2127" Then PictureBoxClock.Image = My.Resources.Resources.Clock0927
        If TimeFlag = "0928" Or TimeFlag = "2128" Then PictureBoxClock.Image = My.Resources.Resources.Clock0928
        If TimeFlag = "0929" Or TimeFlag = "2129" Then PictureBoxClock.Image = My.Resources.Resources.Clock0929
        ' Half past nine, "0930" or "2130", maps to Clock0930.
        If TimeFlag = "0930" Or TimeFlag = "2130" Then PictureBoxClock.Image = My.Resources.Resources.Clock0930
        If TimeFlag = "0931" Or TimeFlag = "2131" Then PictureBoxClock.Image = My.Resources.Resources.Clock0931
        If TimeFlag = "0932" Or TimeFlag = "2132" Then PictureBoxClock.Image = My.Resources.Resources.Clock0932
        If TimeFlag = "0933" Or TimeFlag = "2133" Then PictureBoxClock.Image = My.Resources.Resources.Clock0933
        If TimeFlag = "0934" Or TimeFlag = "2134" Then PictureBoxClock.Image = My.Resources.Resources.Clock0934
        If TimeFlag = "0935" Or TimeFlag = "2135" Then PictureBoxClock.Image = My.Resources.Resources.Clock0935
        If TimeFlag = "0936" Or TimeFlag = "2136" Then PictureBoxClock.Image = My.Resources.Resources.Clock0936
        If TimeFlag = "0937" Or TimeFlag = "2137" Then PictureBoxClock.Image = My.Resources.Resources.Clock0937
        If TimeFlag = "0938" Or TimeFlag = "2138" Then PictureBoxClock.Image = My.Resources.Resources.Clock0938
        ' 09:39 or 21:39 picks Clock0939.
        If TimeFlag = "0939" Or TimeFlag = "2139" Then PictureBoxClock.Image = My.Resources.Resources.Clock0939
        If TimeFlag = "0940" Or TimeFlag = "2140" Then PictureBoxClock.Image = My.Resources.Resources.Clock0940
        If TimeFlag = "0941" Or TimeFlag = "2141" Then PictureBoxClock.Image = My.Resources.Resources.Clock0941
        If TimeFlag = "0942" Or TimeFlag = "2142" Then PictureBoxClock.Image = My.Resources.Resources.Clock0942
        If TimeFlag = "0943" Or TimeFlag = "2143" Then PictureBoxClock.Image = My.Resources.Resources.Clock0943
        If TimeFlag = "0944" Or TimeFlag = "2144" Then PictureBoxClock.Image = My.Resources.Resources.Clock0944
        ' Quarter to ten, 09:45 or 21:45, shows Clock0945.
        If TimeFlag = "0945" Or TimeFlag = "2145" Then PictureBoxClock.Image = My.Resources.Resources.Clock0945
        If TimeFlag = "0946" Or TimeFlag = "2146" Then PictureBoxClock.Image = My.Resources.Resources.Clock0946
        If TimeFlag = "0947" Or TimeFlag = "2147" Then PictureBoxClock.Image = My.Resources.Resources.Clock0947
        If TimeFlag = "0948" Or TimeFlag = "2148" Then PictureBoxClock.Image = My.Resources.Resources.Clock0948
        If TimeFlag = "0949" Or TimeFlag = "2149" Then PictureBoxClock.Image = My.Resources.Resources.Clock0949
        If TimeFlag = "0950" Or TimeFlag = "2150" Then PictureBoxClock.Image = My.Resources.Resources.Clock0950
        If TimeFlag = "0951" Or TimeFlag = "2151" Then PictureBoxClock.Image = My.Resources.Resources.Clock0951
        If TimeFlag = "0952" Or TimeFlag = "2152" Then PictureBoxClock.Image = My.Resources.Resources.Clock0952
        If TimeFlag = "0953" Or TimeFlag = "2153" Then PictureBoxClock.Image = My.Resources.Resources.Clock0953
        If TimeFlag = "0954" Or TimeFlag = "2154" Then PictureBoxClock.Image = My.Resources.Resources.Clock0954
        If TimeFlag = "0955" Or TimeFlag = "2155" Then PictureBoxClock.Image = My.Resources.Resources.Clock0955
        If TimeFlag = "0956" Or TimeFlag = "2156" Then PictureBoxClock.Image = My.Resources.Resources.Clock0956
        If TimeFlag = "0957" Or TimeFlag = "2157" Then PictureBoxClock.Image = My.Resources.Resources.Clock0957
        If TimeFlag = "0958" Or TimeFlag = "2158" Then PictureBoxClock.Image = My.Resources.Resources.Clock0958
        ' 09:59 or 21:59 shows Clock0959. One minute later the key is "1000" or "2200", and the
        ' hour 10 block starts matching.
        If TimeFlag = "0959" Or TimeFlag = "2159" Then PictureBoxClock.Image = My.Resources.Resources.Clock0959

        ' Hour 10 on the dial covers 10:xx and 22:xx (22 - 12 = 10). The morning keys here start
        ' with "1" and not "0", because the hour already has two digits. For example, 22:22 gives
        ' "2222", which picks Clock1022.
        If TimeFlag = "1000" Or TimeFlag = "2200" Then PictureBoxClock.Image = My.Resources.Resources.Clock1000
        ' 10:01 or 22:01 gives Clock1001.
        If TimeFlag = "1001" Or TimeFlag = "2201" Then PictureBoxClock.Image = My.Resources.Resources.Clock1001
        If TimeFlag = "1002" Or TimeFlag = "2202" Then PictureBoxClock.Image = My.Resources.Resources.Clock1002
        If TimeFlag = "1003" Or TimeFlag = "2203" Then PictureBoxClock.Image = My.Resources.Resources.Clock1003
        If TimeFlag = "1004" Or TimeFlag = "2204" Then PictureBoxClock.Image = My.Resources.Resources.Clock1004
        If TimeFlag = "1005" Or TimeFlag = "2205" Then PictureBoxClock.Image = My.Resources.Resources.Clock1005
        If TimeFlag = "1006" Or TimeFlag = "2206" Then PictureBoxClock.Image = My.Resources.Resources.Clock1006
        If TimeFlag = "1007" Or TimeFlag = "2207" Then PictureBoxClock.Image = My.Resources.Resources.Clock1007
        If TimeFlag = "1008" Or TimeFlag = "2208" Then PictureBoxClock.Image = My.Resources.Resources.Clock1008
        If TimeFlag = "1009" Or TimeFlag = "2209" Then PictureBoxClock.Image = My.Resources.Resources.Clock1009
        ' At 10:10 the key is "1010" and at 22:10 it is "2210"; both show Clock1010.
        If TimeFlag = "1010" Or TimeFlag = "2210" Then PictureBoxClock.Image = My.Resources.Resources.Clock1010
        If TimeFlag = "1011" Or TimeFlag = "2211" Then PictureBoxClock.Image = My.Resources.Resources.Clock1011
        If TimeFlag = "1012" Or TimeFlag = "2212" Then PictureBoxClock.Image = My.Resources.Resources.Clock1012
        If TimeFlag = "1013" Or TimeFlag = "2213" Then PictureBoxClock.Image = My.Resources.Resources.Clock1013
        If TimeFlag = "1014" Or TimeFlag = "2214" Then PictureBoxClock.Image = My.Resources.Resources.Clock1014
        If TimeFlag = "1015" Or TimeFlag = "2215" Then PictureBoxClock.Image = My.Resources.Resources.Clock1015
        If TimeFlag = "1016" Or TimeFlag = "2216" Then PictureBoxClock.Image = My.Resources.Resources.Clock1016
        If TimeFlag = "1017" Or TimeFlag = "2217" Then PictureBoxClock.Image = My.Resources.Resources.Clock1017
        If TimeFlag = "1018" Or TimeFlag = "2218" Then PictureBoxClock.Image = My.Resources.Resources.Clock1018
        If TimeFlag = "1019" Or TimeFlag = "2219" Then PictureBoxClock.Image = My.Resources.Resources.Clock1019
        ' At 22:20 Hour is 22 and Minute is 20, giving "2220", which this line maps to Clock1020.
        If TimeFlag = "1020" Or TimeFlag = "2220" Then PictureBoxClock.Image = My.Resources.Resources.Clock1020
        If TimeFlag = "1021" Or TimeFlag = "2221" Then PictureBoxClock.Image = My.Resources.Resources.Clock1021
        If TimeFlag = "1022" Or TimeFlag = "2222" Then PictureBoxClock.Image = My.Resources.Resources.Clock1022
        If TimeFlag = "1023" Or TimeFlag = "2223" Then PictureBoxClock.Image = My.Resources.Resources.Clock1023
        If TimeFlag = "1024" Or TimeFlag = "2224" Then PictureBoxClock.Image = My.Resources.Resources.Clock1024
        If TimeFlag = "1025" Or TimeFlag = "2225" Then PictureBoxClock.Image = My.Resources.Resources.Clock1025
        If TimeFlag = "1026" Or TimeFlag = "2226" Then PictureBoxClock.Image = My.Resources.Resources.Clock1026
        If TimeFlag = "1027" Or TimeFlag = "2227" Then PictureBoxClock.Image = My.Resources.Resources.Clock1027
        If TimeFlag = "1028" Or TimeFlag = "2228" Then PictureBoxClock.Image = My.Resources.Resources.Clock1028
        If TimeFlag = "1029" Or TimeFlag = "2229" Then PictureBoxClock.Image = My.Resources.Resources.Clock1029
        ' Half past ten, "1030" or "2230", picks Clock1030.
        If TimeFlag = "1030" Or TimeFlag = "2230" Then PictureBoxClock.Image = My.Resources.Resources.Clock1030
        If TimeFlag = "1031" Or TimeFlag = "2231" Then PictureBoxClock.Image = My.Resources.Resources.Clock1031
        If TimeFlag = "1032" Or TimeFlag = "2232" Then PictureBoxClock.Image = My.Resources.Resources.Clock1032
        If TimeFlag = "1033" Or TimeFlag = "2233" Then PictureBoxClock.Image = My.Resources.Resources.Clock1033
        If TimeFlag = "1034" Or TimeFlag = "2234" Then PictureBoxClock.Image = My.Resources.Resources.Clock1034
        If TimeFlag = "1035" Or TimeFlag = "2235" Then PictureBoxClock.Image = My.Resources.Resources.Clock1035
        If TimeFlag = "1036" Or TimeFlag = "2236" Then PictureBoxClock.Image = My.Resources.Resources.Clock1036
        If TimeFlag = "1037" Or TimeFlag = "2237" Then PictureBoxClock.Image = My.Resources.Resources.Clock1037
        If TimeFlag = "1038" Or TimeFlag = "2238" Then PictureBoxClock.Image = My.Resources.Resources.Clock1038
        If TimeFlag = "1039" Or TimeFlag = "2239" Then PictureBoxClock.Image = My.Resources.Resources.Clock1039
        If TimeFlag = "1040" Or TimeFlag = "2240" Then PictureBoxClock.Image = My.Resources.Resources.Clock1040
        If TimeFlag = "1041" Or TimeFlag = "2241" Then PictureBoxClock.Image = My.Resources.Resources.Clock1041
        If TimeFlag = "1042" Or TimeFlag = "2242" Then PictureBoxClock.Image = My.Resources.Resources.Clock1042
        If TimeFlag = "1043" Or TimeFlag = "2243" Then PictureBoxClock.Image = My.Resources.Resources.Clock1043
        If TimeFlag = "1044" Or TimeFlag = "2244" Then PictureBoxClock.Image = My.Resources.Resources.Clock1044
        ' Quarter to eleven, 10:45 or 22:45, shows Clock1045.
        If TimeFlag = "1045" Or TimeFlag = "2245" Then PictureBoxClock.Image = My.Resources.Resources.Clock1045
        If TimeFlag = "1046" Or TimeFlag = "2246" Then PictureBoxClock.Image = My.Resources.Resources.Clock1046
        If TimeFlag = "1047" Or TimeFlag = "2247" Then PictureBoxClock.Image = My.Resources.Resources.Clock1047
        If TimeFlag = "1048" Or TimeFlag = "2248" Then PictureBoxClock.Image = My.Resources.Resources.Clock1048
        If TimeFlag = "1049" Or TimeFlag = "2249" Then PictureBoxClock.Image = My.Resources.Resources.Clock1049
        If TimeFlag = "1050" Or TimeFlag = "2250" Then PictureBoxClock.Image = My.Resources.Resources.Clock1050
        If TimeFlag = "1051" Or TimeFlag = "2251" Then PictureBoxClock.Image = My.Resources.Resources.Clock1051
        If TimeFlag = "1052" Or TimeFlag = "2252" Then PictureBoxClock.Image = My.Resources.Resources.Clock1052
        If TimeFlag = "1053" Or TimeFlag = "2253" Then PictureBoxClock.Image = My.Resources.Resources.Clock1053
        If TimeFlag = "1054" Or TimeFlag = "2254" Then PictureBoxClock.Image = My.Resources.Resources.Clock1054
        If TimeFlag = "1055" Or TimeFlag = "2255" Then PictureBoxClock.Image = My.Resources.Resources.Clock1055
        If TimeFlag = "1056" Or TimeFlag = "2256" Then PictureBoxClock.Image = My.Resources.Resources.Clock1056
        If TimeFlag = "1057" Or TimeFlag = "2257" Then PictureBoxClock.Image = My.Resources.Resources.Clock1057
        If TimeFlag = "1058" Or TimeFlag = "2258" Then PictureBoxClock.Image = My.Resources.Resources.Clock1058
        ' 10:59 or 22:59 shows Clock1059, the last minute before the hour 11 block.
        If TimeFlag = "1059" Or TimeFlag = "2259" Then PictureBoxClock.Image = My.Resources.Resources.Clock1059

        ' Hour 11 on the dial covers 11:xx and 23:xx (23 - 12 = 11). For example, 23:05 gives
        ' "2305", which picks Clock1105.
        If TimeFlag = "1100" Or TimeFlag = "2300" Then PictureBoxClock.Image = My.Resources.Resources.Clock1100
        ' 11:01 or 23:01 gives Clock1101.
        If TimeFlag = "1101" Or TimeFlag = "2301" Then PictureBoxClock.Image = My.Resources.Resources.Clock1101
        If TimeFlag = "1102" Or TimeFlag = "2302" Then PictureBoxClock.Image = My.Resources.Resources.Clock1102
        If TimeFlag = "1103" Or TimeFlag = "2303" Then PictureBoxClock.Image = My.Resources.Resources.Clock1103
        If TimeFlag = "1104" Or TimeFlag = "2304" Then PictureBoxClock.Image = My.Resources.Resources.Clock1104
        If TimeFlag = "1105" Or TimeFlag = "2305" Then PictureBoxClock.Image = My.Resources.Resources.Clock1105
        If TimeFlag = "1106" Or TimeFlag = "2306" Then PictureBoxClock.Image = My.Resources.Resources.Clock1106
        If TimeFlag = "1107" Or TimeFlag = "2307" Then PictureBoxClock.Image = My.Resources.Resources.Clock1107
        If TimeFlag = "1108" Or TimeFlag = "2308" Then PictureBoxClock.Image = My.Resources.Resources.Clock1108
        If TimeFlag = "1109" Or TimeFlag = "2309" Then PictureBoxClock.Image = My.Resources.Resources.Clock1109
        ' At 23:10 the key "2310" fails the first comparison against "1110", matches the second,
        ' and Clock1110 is set.
        If TimeFlag = "1110" Or TimeFlag = "2310" Then PictureBoxClock.Image = My.Resources.Resources.Clock1110
        If TimeFlag = "1111" Or TimeFlag = "2311" Then PictureBoxClock.Image = My.Resources.Resources.Clock1111
        If TimeFlag = "1112" Or TimeFlag = "2312" Then PictureBoxClock.Image = My.Resources.Resources.Clock1112
        If TimeFlag = "1113" Or TimeFlag = "2313" Then PictureBoxClock.Image = My.Resources.Resources.Clock1113
        If TimeFlag = "1114" Or TimeFlag = "2314" Then PictureBoxClock.Image = My.Resources.Resources.Clock1114
        ' Quarter past eleven, "1115" or "2315", shows Clock1115.
        If TimeFlag = "1115" Or TimeFlag = "2315" Then PictureBoxClock.Image = My.Resources.Resources.Clock1115
        If TimeFlag = "1116" Or TimeFlag = "2316" Then PictureBoxClock.Image = My.Resources.Resources.Clock1116
        If TimeFlag = "1117" Or TimeFlag = "2317" Then PictureBoxClock.Image = My.Resources.Resources.Clock1117
        If TimeFlag = "1118" Or TimeFlag = "2318" Then PictureBoxClock.Image = My.Resources.Resources.Clock1118
        If TimeFlag = "1119" Or TimeFlag = "2319" Then PictureBoxClock.Image = My.Resources.Resources.Clock1119
        If TimeFlag = "1120" Or TimeFlag = "2320" Then PictureBoxClock.Image = My.Resources.Resources.Clock1120
        If TimeFlag = "1121" Or TimeFlag = "2321" Then PictureBoxClock.Image = My.Resources.Resources.Clock1121
        If TimeFlag = "1122" Or TimeFlag = "2322" Then PictureBoxClock.Image = My.Resources.Resources.Clock1122
        If TimeFlag = "1123" Or TimeFlag = "2323" Then PictureBoxClock.Image = My.Resources.Resources.Clock1123
        If TimeFlag = "1124" Or TimeFlag = "2324" Then PictureBoxClock.Image = My.Resources.Resources.Clock1124
        If TimeFlag = "1125" Or TimeFlag = "2325" Then PictureBoxClock.Image = My.Resources.Resources.Clock1125
        If TimeFlag = "1126" Or TimeFlag = "2326" Then PictureBoxClock.Image = My.Resources.Resources.Clock1126
        If TimeFlag = "1127" Or TimeFlag = "2327" Then PictureBoxClock.Image = My.Resources.Resources.Clock1127
        If TimeFlag = "1128" Or TimeFlag = "2328" Then PictureBoxClock.Image = My.Resources.Resources.Clock1128
        If TimeFlag = "1129" Or TimeFlag = "2329" Then PictureBoxClock.Image = My.Resources.Resources.Clock1129
        ' 11:30 or 23:30 picks Clock1130.
        If TimeFlag = "1130" Or TimeFlag = "2330" Then PictureBoxClock.Image = My.Resources.Resources.Clock1130
        If TimeFlag = "1131" Or TimeFlag = "2331" Then PictureBoxClock.Image = My.Resources.Resources.Clock1131
        If TimeFlag = "1132" Or TimeFlag = "2332" Then PictureBoxClock.Image = My.Resources.Resources.Clock1132
        If TimeFlag = "1133" Or TimeFlag = "2333" Then PictureBoxClock.Image = My.Resources.Resources.Clock1133
        If TimeFlag = "1134" Or TimeFlag = "2334" Then PictureBoxClock.Image = My.Resources.Resources.Clock1134
        If TimeFlag = "1135" Or TimeFlag = "2335" Then PictureBoxClock.Image = My.Resources.Resources.Clock1135
        If TimeFlag = "1136" Or TimeFlag = "2336" Then PictureBoxClock.Image = My.Resources.Resources.Clock1136
        If TimeFlag = "1137" Or TimeFlag = "2337" Then PictureBoxClock.Image = My.Resources.Resources.Clock1137
        If TimeFlag = "1138" Or TimeFlag = "2338" Then PictureBoxClock.Image = My.Resources.Resources.Clock1138
        If TimeFlag = "1139" Or TimeFlag = "2339" Then PictureBoxClock.Image = My.Resources.Resources.Clock1139
        If TimeFlag = "1140" Or TimeFlag = "2340" Then PictureBoxClock.Image = My.Resources.Resources.Clock1140
        If TimeFlag = "1141" Or TimeFlag = "2341" Then PictureBoxClock.Image = My.Resources.Resources.Clock1141
        If TimeFlag = "1142" Or TimeFlag = "2342" Then PictureBoxClock.Image = My.Resources.Resources.Clock1142
        If TimeFlag = "1143" Or TimeFlag = "2343" Then PictureBoxClock.Image = My.Resources.Resources.Clock1143
        If TimeFlag = "1144" Or TimeFlag = "2344" Then PictureBoxClock.Image = My.Resources.Resources.Clock1144
        ' Quarter to twelve, 11:45 or 23:45, shows Clock1145.
        If TimeFlag = "1145" Or TimeFlag = "2345" Then PictureBoxClock.Image = My.Resources.Resources.Clock1145
        If TimeFlag = "1146" Or TimeFlag = "2346" Then PictureBoxClock.Image = My.Resources.Resources.Clock1146
        If TimeFlag = "1147" Or TimeFlag = "2347" Then PictureBoxClock.Image = My.Resources.Resources.Clock1147
        If TimeFlag = "1148" Or TimeFlag = "2348" Then PictureBoxClock.Image = My.Resources.Resources.Clock1148
        If TimeFlag = "1149" Or TimeFlag = "2349" Then PictureBoxClock.Image = My.Resources.Resources.Clock1149
        If TimeFlag = "1150" Or TimeFlag = "2350" Then PictureBoxClock.Image = My.Resources.Resources.Clock1150
        If TimeFlag = "1151" Or TimeFlag = "2351" Then PictureBoxClock.Image = My.Resources.Resources.Clock1151
        If TimeFlag = "1152" Or TimeFlag = "2352" Then PictureBoxClock.Image = My.Resources.Resources.Clock1152
        If TimeFlag = "1153" Or TimeFlag = "2353" Then PictureBoxClock.Image = My.Resources.Resources.Clock1153
        ' 11:54 or 23:54 shows Clock1154.
        If TimeFlag = "1154" Or TimeFlag = "2354" Then PictureBoxClock.Image = My.Resources.Resources.Clock1154
        If TimeFlag = "1155" Or TimeFlag = "2355" Then PictureBoxClock.Image = My.Resources.Resources.Clock1155
        If TimeFlag = "1156" Or TimeFlag = "2356" Then PictureBoxClock.Image = My.Resources.Resources.Clock1156
        If TimeFlag = "1157" Or TimeFlag = "2357" Then PictureBoxClock.Image = My.Resources.Resources.Clock1157
        ' 11:58 or 23:58 shows Clock1158, two minutes before the key wraps back to the first line
        ' of the list.
        If TimeFlag = "1158" Or TimeFlag = "2358" Then PictureBoxClock.Image = My.Resources.Resources.Clock1158
        ' Last minute of both halves of the day. One minute later the key wraps to "0000" or
        ' "1200", and the first line of this list shows Clock1200. Together the lines cover all
        ' 1440 minutes of a day using 720 images, 12 hours times 60 minutes. Any added or renamed
        ' image resource has to keep the Clock plus 12-hour "HHmm" naming, with 12 in place of 00,
        ' or these references stop compiling.
        If TimeFlag = "1159" Or TimeFlag = "2359" Then PictureBoxClock.Image = My.Resources.Resources.Clock1159

        ' This runs after the whole list, once the picture box holds its final image for this
        ' tick. If no line matched, Image is still the object read into OldImage, the reference
        ' test fails, and nothing is disposed, so the picture on screen stays usable. If a line
        ' did assign, the old image is disposed only after it has been replaced, so the control
        ' never points at a disposed image. The IsNot Nothing test covers a box that had no image
        ' before this tick.
        If OldImage IsNot Nothing AndAlso OldImage IsNot PictureBoxClock.Image Then OldImage.Dispose()

        ' Show Time
        ToolTip.SetToolTip(PictureBoxClock, Now.ToShortTimeString)
    End Sub

End Class
