' Routes clicks on a grid of picture boxes to script.Action, passing each box's fixed row and
' column as integer literals. Each handler is wired by its Handles clause to one picture box and
' makes that single call, so control goes from the form's Click event straight into Action. The
' only state the handlers share is the script field they all call through. Name numbers run from
' 1079 to 1342, which by the row-times-30 rule spans row 35, column 28 to row 44, column 21.
' Whatever Action does with a cell, this code decides only which cell is sent.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler in this file binds one picture box to one fixed board cell. The number in the
    ''' control name is the cell's 1-based position counted row by row, 30 cells to a row. So name
    ''' number minus 1 equals row times 30 plus column, and the two arguments to Action can always
    ''' be recovered from the name.
    ''' </summary>
    Private Sub PictureBoxField1079_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1079.Click
        ' 35 * 30 + 28 + 1 = 1079, which matches PictureBoxField1079. Row comes first and column
        ' second; swapping them would send the move to a different cell.
        script.Action(35, 28)
    End Sub
    ''' <summary>
    ''' The Handles clause names the control directly. If the picture box is renamed in the
    ''' designer, this clause must be renamed with it, or the project no longer compiles.
    ''' </summary>
    Private Sub PictureBoxField1080_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1080.Click
        ' Column 29 is the highest column any handler here passes, because a row holds 30 cells
        ' numbered 0 to 29. 35 * 30 + 29 + 1 = 1080.
        script.Action(35, 29)
    End Sub
    ''' <summary>
    ''' The numbering wraps here. 1081 - 1 = 1080, and 1080 \ 30 = 36 with 1080 Mod 30 = 0, so this
    ''' box is the first cell of row 36, not a 31st cell of row 35.
    ''' </summary>
    Private Sub PictureBoxField1081_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1081.Click
        ' The coordinates are literals, not read from the control's position. Moving the picture
        ' box on the form does not change which cell it reports; only this line does.
        script.Action(36, 0)
    End Sub
    ''' <summary>
    ''' sender and e are not used. Every handler already knows its cell, so none of them inspects
    ''' which control raised the event or where the mouse was.
    ''' </summary>
    Private Sub PictureBoxField1082_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1082.Click
        ' Each cell must map to exactly one handler with its own coordinates. Two handlers passing
        ' the same pair would make two boxes play the same move, and the cell whose pair was left
        ' out could not be played at all.
        script.Action(36, 1)
    End Sub
    ''' <summary>
    ''' Row 36 continues here at column 2: 1083 - 1 = 1082 = 36 * 30 + 2. The handler name, the
    ''' Handles target and the Action arguments must all point at this same cell.
    ''' </summary>
    Private Sub PictureBoxField1083_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1083.Click
        ' Editing either literal sends this box's move to another cell while the box stays where
        ' it is, so any change here has to keep the pair (36, 2) matched to name number 1083.
        script.Action(36, 2)
    End Sub
    ''' <summary>
    ''' 1084 - 1 = 1083; 1083 \ 30 = 36 and 1083 Mod 30 = 3.
    ''' </summary>
    Private Sub PictureBoxField1084_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1084.Click
        ' When deriving the row, use integer division (\). In Visual Basic / returns a Double, so
        ' 1083 / 30 gives 36.1 rather than 36.
        script.Action(36, 3)
    End Sub
    ''' <summary>
    ''' The handlers run on the UI thread, one click at a time. The form does not repaint or take
    ''' the next click until Action returns, unless Action itself processes messages.
    ''' </summary>
    Private Sub PictureBoxField1085_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1085.Click
        ' Checked from the other side: 36 * 30 + 4 = 1084, and adding 1 gives 1085, the number in
        ' this handler's name.
        script.Action(36, 4)
    End Sub
    ''' <summary>
    ''' The handlers are Private, so code outside FormGame cannot call them. A click reaches this
    ''' one through its Handles clause on PictureBoxField1086.
    ''' </summary>
    Private Sub PictureBoxField1086_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1086.Click
        ' Within row 36 the column is simply the name number minus 1081, the row's first name:
        ' 1086 - 1081 = 5.
        script.Action(36, 5)
    End Sub
    ''' <summary>
    ''' A Handles clause compiles only against a field declared WithEvents, so PictureBoxField1087
    ''' must be declared that way within FormGame.
    ''' </summary>
    Private Sub PictureBoxField1087_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1087.Click
        ' 1087 - 1081 = 6, so column 6 of row 36.
        script.Action(36, 6)
    End Sub
    Private Sub PictureBoxField1088_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1088.Click
        ' 1088 - 1081 = 7.
        script.Action(36, 7)
    End Sub
    ''' <summary>
    ''' The order of handlers in the source has no effect at run time. Each one is tied to its box
    ''' by Handles, not by its position in the file.
    ''' </summary>
    Private Sub PictureBoxField1089_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1089.Click
        ' 1089 - 1 = 1088 = 1080 + 8, and 1080 = 36 * 30, so the pair is (36, 8).
        script.Action(36, 8)
    End Sub
    Private Sub PictureBoxField1090_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1090.Click
        ' Column 9 is the tenth cell of the row because columns count from 0: 1090 - 1081 = 9.
        script.Action(36, 9)
    End Sub
    Private Sub PictureBoxField1091_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1091.Click
        ' Two-digit columns follow the same rule: 1091 - 1081 = 10.
        script.Action(36, 10)
    End Sub
    Private Sub PictureBoxField1092_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1092.Click
        ' 1092 - 1 = 1091; 1091 \ 30 = 36 and 1091 Mod 30 = 11.
        script.Action(36, 11)
    End Sub
    Private Sub PictureBoxField1093_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1093.Click
        ' (36, 12): 36 * 30 + 12 + 1 = 1093.
        script.Action(36, 12)
    End Sub
    Private Sub PictureBoxField1094_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1094.Click
        ' 1094 - 1081 = 13.
        script.Action(36, 13)
    End Sub
    Private Sub PictureBoxField1095_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1095.Click
        ' 1095 - 1 = 1094 = 1080 + 14.
        script.Action(36, 14)
    End Sub
    Private Sub PictureBoxField1096_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1096.Click
        ' 1096 - 1081 = 15, the sixteenth cell of row 36.
        script.Action(36, 15)
    End Sub
    Private Sub PictureBoxField1097_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1097.Click
        ' 1097 - 1 = 1096; 1096 Mod 30 = 16.
        script.Action(36, 16)
    End Sub
    Private Sub PictureBoxField1098_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1098.Click
        ' 1098 - 1081 = 17.
        script.Action(36, 17)
    End Sub
    Private Sub PictureBoxField1099_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1099.Click
        ' 1099 - 1 = 1098 = 36 * 30 + 18.
        script.Action(36, 18)
    End Sub
    ''' <summary>
    ''' If this handler were deleted, nothing here would react to clicks on PictureBoxField1100, and
    ''' its cell (36, 19) could not be chosen through this code.
    ''' </summary>
    Private Sub PictureBoxField1100_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1100.Click
        ' 1100 - 1081 = 19. A name ending in 00 does not mark a row boundary, because 1100 - 1 =
        ' 1099 is not a multiple of 30.
        script.Action(36, 19)
    End Sub
    Private Sub PictureBoxField1101_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1101.Click
        ' 1101 - 1 = 1100; 1100 \ 30 = 36 and 1100 Mod 30 = 20.
        script.Action(36, 20)
    End Sub
    Private Sub PictureBoxField1102_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1102.Click
        ' 1102 - 1081 = 21.
        script.Action(36, 21)
    End Sub
    Private Sub PictureBoxField1103_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1103.Click
        ' (36, 22): 1080 + 22 + 1 = 1103.
        script.Action(36, 22)
    End Sub
    Private Sub PictureBoxField1104_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1104.Click
        ' 1104 - 1081 = 23.
        script.Action(36, 23)
    End Sub
    Private Sub PictureBoxField1105_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1105.Click
        ' 1105 - 1 = 1104; 1104 Mod 30 = 24.
        script.Action(36, 24)
    End Sub
    Private Sub PictureBoxField1106_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1106.Click
        ' 1106 - 1081 = 25.
        script.Action(36, 25)
    End Sub
    Private Sub PictureBoxField1107_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1107.Click
        ' 1107 - 1 = 1106 = 36 * 30 + 26.
        script.Action(36, 26)
    End Sub
    Private Sub PictureBoxField1108_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1108.Click
        ' 1108 - 1081 = 27.
        script.Action(36, 27)
    End Sub
    Private Sub PictureBoxField1109_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1109.Click
        ' 1109 - 1 = 1108; 1108 Mod 30 = 28, two short of the row's end.
        script.Action(36, 28)
    End Sub
    ''' <summary>
    ''' This is the last handler of row 36. The next name, 1111, starts row 37.
    ''' </summary>
    Private Sub PictureBoxField1110_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1110.Click
        ' 36 * 30 + 29 + 1 = 1110, so column 29 closes row 36 and the row number rises on the next
        ' box.
        script.Action(36, 29)
    End Sub
    ''' <summary>
    ''' Start of row 37: 1111 - 1 = 1110 = 37 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField1111_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1111.Click
        ' Row 37, column 0. The row number only rises at names whose number minus 1 is a multiple
        ' of 30.
        script.Action(37, 0)
    End Sub
    ''' <summary>
    ''' Row 37 begins at name 1111, so here the column is the name number minus 1111: 1112 - 1111 =
    ''' 1.
    ''' </summary>
    Private Sub PictureBoxField1112_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1112.Click
        ' (37, 1): 37 * 30 + 1 + 1 = 1112.
        script.Action(37, 1)
    End Sub
    Private Sub PictureBoxField1113_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1113.Click
        ' 1113 - 1 = 1112; 1112 \ 30 = 37 and 1112 Mod 30 = 2.
        script.Action(37, 2)
    End Sub
    Private Sub PictureBoxField1114_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1114.Click
        ' 1114 - 1111 = 3.
        script.Action(37, 3)
    End Sub
    Private Sub PictureBoxField1115_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1115.Click
        ' 1115 - 1 = 1114 = 1110 + 4.
        script.Action(37, 4)
    End Sub
    ''' <summary>
    ''' Like its neighbours, this handler makes its call as soon as the Click event is raised. No
    ''' selection or confirmation step is handled here.
    ''' </summary>
    Private Sub PictureBoxField1116_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1116.Click
        ' 1116 - 1111 = 5.
        script.Action(37, 5)
    End Sub
    Private Sub PictureBoxField1117_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1117.Click
        ' 1117 - 1 = 1116; 1116 Mod 30 = 6.
        script.Action(37, 6)
    End Sub
    Private Sub PictureBoxField1118_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1118.Click
        ' 1118 - 1111 = 7.
        script.Action(37, 7)
    End Sub
    Private Sub PictureBoxField1119_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1119.Click
        ' (37, 8): 1110 + 8 + 1 = 1119.
        script.Action(37, 8)
    End Sub
    Private Sub PictureBoxField1120_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1120.Click
        ' 1120 - 1111 = 9. Because 1120 - 1 = 1119 is not a multiple of 30, the row does not
        ' change here.
        script.Action(37, 9)
    End Sub
    Private Sub PictureBoxField1121_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1121.Click
        ' 1121 - 1 = 1120; 1120 \ 30 = 37 and 1120 Mod 30 = 10.
        script.Action(37, 10)
    End Sub
    ''' <summary>
    ''' A wrong literal here would neither fail to compile nor throw in this code. The only sign
    ''' would be a click landing on another cell, so recompute the name rule after any edit.
    ''' </summary>
    Private Sub PictureBoxField1122_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1122.Click
        ' 1122 - 1111 = 11.
        script.Action(37, 11)
    End Sub
    Private Sub PictureBoxField1123_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1123.Click
        ' 1123 - 1 = 1122 = 37 * 30 + 12.
        script.Action(37, 12)
    End Sub
    Private Sub PictureBoxField1124_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1124.Click
        ' 1124 - 1111 = 13.
        script.Action(37, 13)
    End Sub
    Private Sub PictureBoxField1125_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1125.Click
        ' 1125 - 1 = 1124; 1124 Mod 30 = 14.
        script.Action(37, 14)
    End Sub
    Private Sub PictureBoxField1126_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1126.Click
        ' 1126 - 1111 = 15.
        script.Action(37, 15)
    End Sub
    Private Sub PictureBoxField1127_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1127.Click
        ' (37, 16): 1110 + 16 + 1 = 1127.
        script.Action(37, 16)
    End Sub
    Private Sub PictureBoxField1128_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1128.Click
        ' 1128 - 1111 = 17.
        script.Action(37, 17)
    End Sub
    Private Sub PictureBoxField1129_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1129.Click
        ' 1129 - 1 = 1128; 1128 Mod 30 = 18.
        script.Action(37, 18)
    End Sub
    Private Sub PictureBoxField1130_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1130.Click
        ' 1130 - 1111 = 19.
        script.Action(37, 19)
    End Sub
    Private Sub PictureBoxField1131_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1131.Click
        ' 1131 - 1 = 1130; 1130 \ 30 = 37 and 1130 Mod 30 = 20.
        script.Action(37, 20)
    End Sub
    Private Sub PictureBoxField1132_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1132.Click
        ' 1132 - 1111 = 21.
        script.Action(37, 21)
    End Sub
    Private Sub PictureBoxField1133_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1133.Click
        ' (37, 22): 37 * 30 + 22 + 1 = 1133.
        script.Action(37, 22)
    End Sub
    Private Sub PictureBoxField1134_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1134.Click
        ' 1134 - 1111 = 23.
        script.Action(37, 23)
    End Sub
    Private Sub PictureBoxField1135_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1135.Click
        ' 1135 - 1 = 1134; 1134 Mod 30 = 24.
        script.Action(37, 24)
    End Sub
    Private Sub PictureBoxField1136_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1136.Click
        ' 1136 - 1111 = 25.
        script.Action(37, 25)
    End Sub
    Private Sub PictureBoxField1137_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1137.Click
        ' 1137 - 1 = 1136 = 1110 + 26.
        script.Action(37, 26)
    End Sub
    Private Sub PictureBoxField1138_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1138.Click
        ' 1138 - 1111 = 27.
        script.Action(37, 27)
    End Sub
    Private Sub PictureBoxField1139_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1139.Click
        ' 1139 - 1111 = 28, the second-to-last column of row 37.
        script.Action(37, 28)
    End Sub
    ''' <summary>
    ''' Last cell of row 37: 37 * 30 + 29 + 1 = 1140.
    ''' </summary>
    Private Sub PictureBoxField1140_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1140.Click
        ' The next box, PictureBoxField1141, resets the column to 0 and adds 1 to the row, rather
        ' than passing a column of 30.
        script.Action(37, 29)
    End Sub
    ''' <summary>
    ''' Start of row 38: 1141 - 1 = 1140 = 38 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField1141_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1141.Click
        ' Row 38, column 0. Name numbers 1141 to 1170 all belong to row 38.
        script.Action(38, 0)
    End Sub
    ''' <summary>
    ''' Row 38 begins at name 1141, so the column is the name number minus 1141: 1142 - 1141 = 1.
    ''' </summary>
    Private Sub PictureBoxField1142_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1142.Click
        ' (38, 1): 38 * 30 + 1 + 1 = 1142.
        script.Action(38, 1)
    End Sub
    Private Sub PictureBoxField1143_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1143.Click
        ' 1143 - 1 = 1142; 1142 \ 30 = 38 and 1142 Mod 30 = 2.
        script.Action(38, 2)
    End Sub
    Private Sub PictureBoxField1144_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1144.Click
        ' 1144 - 1141 = 3.
        script.Action(38, 3)
    End Sub
    Private Sub PictureBoxField1145_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1145.Click
        ' 1145 - 1 = 1144 = 1140 + 4.
        script.Action(38, 4)
    End Sub
    Private Sub PictureBoxField1146_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1146.Click
        ' 1146 - 1141 = 5.
        script.Action(38, 5)
    End Sub
    Private Sub PictureBoxField1147_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1147.Click
        ' 1147 - 1 = 1146; 1146 Mod 30 = 6.
        script.Action(38, 6)
    End Sub
    Private Sub PictureBoxField1148_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1148.Click
        ' 1148 - 1141 = 7.
        script.Action(38, 7)
    End Sub
    Private Sub PictureBoxField1149_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1149.Click
        ' (38, 8): 1140 + 8 + 1 = 1149.
        script.Action(38, 8)
    End Sub
    ''' <summary>
    ''' The wiring comes from the Handles clause, not the method name. Renaming only this method
    ''' therefore changes nothing about which clicks reach it.
    ''' </summary>
    Private Sub PictureBoxField1150_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1150.Click
        ' 1150 - 1141 = 9.
        script.Action(38, 9)
    End Sub
    Private Sub PictureBoxField1151_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1151.Click
        ' 1151 - 1 = 1150; 1150 \ 30 = 38 and 1150 Mod 30 = 10.
        script.Action(38, 10)
    End Sub
    Private Sub PictureBoxField1152_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1152.Click
        ' 1152 - 1141 = 11.
        script.Action(38, 11)
    End Sub
    Private Sub PictureBoxField1153_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1153.Click
        ' 1153 - 1 = 1152 = 38 * 30 + 12.
        script.Action(38, 12)
    End Sub
    Private Sub PictureBoxField1154_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1154.Click
        ' 1154 - 1141 = 13.
        script.Action(38, 13)
    End Sub
    Private Sub PictureBoxField1155_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1155.Click
        ' 1155 - 1 = 1154; 1154 Mod 30 = 14.
        script.Action(38, 14)
    End Sub
    Private Sub PictureBoxField1156_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1156.Click
        ' 1156 - 1141 = 15.
        script.Action(38, 15)
    End Sub
    Private Sub PictureBoxField1157_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1157.Click
        ' (38, 16): 1140 + 16 + 1 = 1157.
        script.Action(38, 16)
    End Sub
    Private Sub PictureBoxField1158_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1158.Click
        ' 1158 - 1141 = 17.
        script.Action(38, 17)
    End Sub
    Private Sub PictureBoxField1159_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1159.Click
        ' 1159 - 1 = 1158; 1158 Mod 30 = 18.
        script.Action(38, 18)
    End Sub
    Private Sub PictureBoxField1160_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1160.Click
        ' 1160 - 1141 = 19.
        script.Action(38, 19)
    End Sub
    Private Sub PictureBoxField1161_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1161.Click
        ' 1161 - 1 = 1160; 1160 \ 30 = 38 and 1160 Mod 30 = 20.
        script.Action(38, 20)
    End Sub
    Private Sub PictureBoxField1162_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1162.Click
        ' 1162 - 1141 = 21.
        script.Action(38, 21)
    End Sub
    Private Sub PictureBoxField1163_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1163.Click
        ' (38, 22): 38 * 30 + 22 + 1 = 1163.
        script.Action(38, 22)
    End Sub
    Private Sub PictureBoxField1164_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1164.Click
        ' 1164 - 1141 = 23.
        script.Action(38, 23)
    End Sub
    Private Sub PictureBoxField1165_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1165.Click
        ' 1165 - 1 = 1164; 1164 Mod 30 = 24.
        script.Action(38, 24)
    End Sub
    Private Sub PictureBoxField1166_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1166.Click
        ' 1166 - 1141 = 25.
        script.Action(38, 25)
    End Sub
    Private Sub PictureBoxField1167_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1167.Click
        ' 1167 - 1 = 1166 = 1140 + 26.
        script.Action(38, 26)
    End Sub
    Private Sub PictureBoxField1168_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1168.Click
        ' 1168 - 1141 = 27.
        script.Action(38, 27)
    End Sub
    Private Sub PictureBoxField1169_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1169.Click
        ' 1169 - 1141 = 28.
        script.Action(38, 28)
    End Sub
    ''' <summary>
    ''' Last cell of row 38: 38 * 30 + 29 + 1 = 1170.
    ''' </summary>
    Private Sub PictureBoxField1170_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1170.Click
        ' 1170 - 1 = 1169; 1169 \ 30 = 38 and 1169 Mod 30 = 29, the last column before the row
        ' changes.
        script.Action(38, 29)
    End Sub
    ''' <summary>
    ''' Start of row 39: 1171 - 1 = 1170 = 39 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField1171_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1171.Click
        ' Row 39, column 0. Name numbers 1171 to 1200 all belong to row 39.
        script.Action(39, 0)
    End Sub
    ''' <summary>
    ''' Row 39 begins at name 1171, so here the column is the name number minus 1171: 1172 - 1171 =
    ''' 1.
    ''' </summary>
    Private Sub PictureBoxField1172_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1172.Click
        script.Action(39, 1)
    End Sub
    Private Sub PictureBoxField1173_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1173.Click
        ' 1173 - 1 = 1172; 1172 \ 30 = 39 and 1172 Mod 30 = 2.
        script.Action(39, 2)
    End Sub
    Private Sub PictureBoxField1174_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1174.Click
        script.Action(39, 3)
    End Sub
    Private Sub PictureBoxField1175_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1175.Click
        ' 1175 - 1171 = 4.
        script.Action(39, 4)
    End Sub
    Private Sub PictureBoxField1176_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1176.Click
        script.Action(39, 5)
    End Sub
    ''' <summary>
    ''' Each handler is its own method, so a breakpoint set here stops only on clicks of
    ''' PictureBoxField1177 and on no other box of the grid.
    ''' </summary>
    Private Sub PictureBoxField1177_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1177.Click
        ' 1177 - 1 = 1176 = 39 * 30 + 6.
        script.Action(39, 6)
    End Sub
    Private Sub PictureBoxField1178_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1178.Click
        script.Action(39, 7)
    End Sub
    Private Sub PictureBoxField1179_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1179.Click
        ' 1179 - 1171 = 8.
        script.Action(39, 8)
    End Sub
    Private Sub PictureBoxField1180_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1180.Click
        script.Action(39, 9)
    End Sub
    Private Sub PictureBoxField1181_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1181.Click
        ' 1181 - 1 = 1180; 1180 \ 30 = 39 and 1180 Mod 30 = 10.
        script.Action(39, 10)
    End Sub
    Private Sub PictureBoxField1182_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1182.Click
        script.Action(39, 11)
    End Sub
    Private Sub PictureBoxField1183_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1183.Click
        ' (39, 12): 1170 + 12 + 1 = 1183.
        script.Action(39, 12)
    End Sub
    Private Sub PictureBoxField1184_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1184.Click
        script.Action(39, 13)
    End Sub
    Private Sub PictureBoxField1185_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1185.Click
        ' 1185 - 1171 = 14.
        script.Action(39, 14)
    End Sub
    Private Sub PictureBoxField1186_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1186.Click
        script.Action(39, 15)
    End Sub
    Private Sub PictureBoxField1187_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1187.Click
        ' 1187 - 1 = 1186; 1186 Mod 30 = 16.
        script.Action(39, 16)
    End Sub
    Private Sub PictureBoxField1188_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1188.Click
        script.Action(39, 17)
    End Sub
    Private Sub PictureBoxField1189_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1189.Click
        ' 1189 - 1171 = 18.
        script.Action(39, 18)
    End Sub
    Private Sub PictureBoxField1190_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1190.Click
        script.Action(39, 19)
    End Sub
    Private Sub PictureBoxField1191_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1191.Click
        ' 1191 - 1 = 1190; 1190 \ 30 = 39 and 1190 Mod 30 = 20.
        script.Action(39, 20)
    End Sub
    Private Sub PictureBoxField1192_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1192.Click
        script.Action(39, 21)
    End Sub
    Private Sub PictureBoxField1193_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1193.Click
        ' (39, 22): 39 * 30 + 22 + 1 = 1193.
        script.Action(39, 22)
    End Sub
    Private Sub PictureBoxField1194_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1194.Click
        script.Action(39, 23)
    End Sub
    Private Sub PictureBoxField1195_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1195.Click
        ' 1195 - 1171 = 24.
        script.Action(39, 24)
    End Sub
    Private Sub PictureBoxField1196_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1196.Click
        script.Action(39, 25)
    End Sub
    Private Sub PictureBoxField1197_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1197.Click
        ' 1197 - 1 = 1196 = 1170 + 26.
        script.Action(39, 26)
    End Sub
    Private Sub PictureBoxField1198_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1198.Click
        script.Action(39, 27)
    End Sub
    Private Sub PictureBoxField1199_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1199.Click
        ' 1199 - 1171 = 28.
        script.Action(39, 28)
    End Sub
    ''' <summary>
    ''' Last cell of row 39: 39 * 30 + 29 + 1 = 1200.
    ''' </summary>
    Private Sub PictureBoxField1200_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1200.Click
        ' 1200 - 1 = 1199 gives column 29. At the next name, 1201, the value 1200 is the multiple
        ' of 30 that starts row 40.
        script.Action(39, 29)
    End Sub
    ''' <summary>
    ''' Start of row 40: 1201 - 1 = 1200 = 40 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField1201_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1201.Click
        ' Row 40, column 0. Name numbers 1201 to 1230 all belong to row 40.
        script.Action(40, 0)
    End Sub
    ''' <summary>
    ''' From here to 1230 the column is the name number minus 1201: 1202 - 1201 = 1.
    ''' </summary>
    Private Sub PictureBoxField1202_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1202.Click
        script.Action(40, 1)
    End Sub
    Private Sub PictureBoxField1203_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1203.Click
        ' 1203 - 1 = 1202; 1202 Mod 30 = 2.
        script.Action(40, 2)
    End Sub
    Private Sub PictureBoxField1204_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1204.Click
        script.Action(40, 3)
    End Sub
    Private Sub PictureBoxField1205_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1205.Click
        ' 1205 - 1201 = 4.
        script.Action(40, 4)
    End Sub
    Private Sub PictureBoxField1206_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1206.Click
        script.Action(40, 5)
    End Sub
    ''' <summary>
    ''' Each click on PictureBoxField1207 runs this handler again and repeats the call with (40, 6).
    ''' The handler itself makes no check of whether the cell was used before.
    ''' </summary>
    Private Sub PictureBoxField1207_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1207.Click
        ' 1207 - 1201 = 6.
        script.Action(40, 6)
    End Sub
    Private Sub PictureBoxField1208_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1208.Click
        script.Action(40, 7)
    End Sub
    Private Sub PictureBoxField1209_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1209.Click
        ' (40, 8): 40 * 30 + 8 + 1 = 1209.
        script.Action(40, 8)
    End Sub
    Private Sub PictureBoxField1210_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1210.Click
        script.Action(40, 9)
    End Sub
    Private Sub PictureBoxField1211_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1211.Click
        ' 1211 - 1 = 1210; 1210 \ 30 = 40 and 1210 Mod 30 = 10.
        script.Action(40, 10)
    End Sub
    Private Sub PictureBoxField1212_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1212.Click
        script.Action(40, 11)
    End Sub
    ''' <summary>
    ''' The call is the handler's only statement and nothing here catches exceptions, so anything
    ''' thrown from Action passes straight out of this Click handler.
    ''' </summary>
    Private Sub PictureBoxField1213_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1213.Click
        ' 1213 - 1201 = 12.
        script.Action(40, 12)
    End Sub
    Private Sub PictureBoxField1214_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1214.Click
        script.Action(40, 13)
    End Sub
    ''' <summary>
    ''' Worked example from the middle of a row: 1215 - 1 = 1214. 1214 \ 30 = 40 and 1214 Mod 30 =
    ''' 14, giving (40, 14) as passed below.
    ''' </summary>
    Private Sub PictureBoxField1215_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1215.Click
        script.Action(40, 14)
    End Sub
    Private Sub PictureBoxField1216_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1216.Click
        ' 1216 - 1201 = 15.
        script.Action(40, 15)
    End Sub
    Private Sub PictureBoxField1217_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1217.Click
        script.Action(40, 16)
    End Sub
    Private Sub PictureBoxField1218_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1218.Click
        ' 1218 - 1 = 1217; 1217 Mod 30 = 17.
        script.Action(40, 17)
    End Sub
    Private Sub PictureBoxField1219_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1219.Click
        script.Action(40, 18)
    End Sub
    Private Sub PictureBoxField1220_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1220.Click
        ' 1220 - 1201 = 19.
        script.Action(40, 19)
    End Sub
    Private Sub PictureBoxField1221_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1221.Click
        script.Action(40, 20)
    End Sub
    Private Sub PictureBoxField1222_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1222.Click
        ' (40, 21): 1200 + 21 + 1 = 1222.
        script.Action(40, 21)
    End Sub
    Private Sub PictureBoxField1223_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1223.Click
        script.Action(40, 22)
    End Sub
    Private Sub PictureBoxField1224_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1224.Click
        ' 1224 - 1 = 1223; 1223 Mod 30 = 23.
        script.Action(40, 23)
    End Sub
    Private Sub PictureBoxField1225_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1225.Click
        script.Action(40, 24)
    End Sub
    Private Sub PictureBoxField1226_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1226.Click
        ' 1226 - 1201 = 25.
        script.Action(40, 25)
    End Sub
    Private Sub PictureBoxField1227_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1227.Click
        script.Action(40, 26)
    End Sub
    Private Sub PictureBoxField1228_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1228.Click
        ' 1228 - 1 = 1227 = 40 * 30 + 27.
        script.Action(40, 27)
    End Sub
    Private Sub PictureBoxField1229_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1229.Click
        ' 1229 - 1201 = 28.
        script.Action(40, 28)
    End Sub
    ''' <summary>
    ''' Last cell of row 40: 40 * 30 + 29 + 1 = 1230.
    ''' </summary>
    Private Sub PictureBoxField1230_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1230.Click
        ' 1230 - 1 = 1229; 1229 \ 30 = 40 and 1229 Mod 30 = 29.
        script.Action(40, 29)
    End Sub
    ''' <summary>
    ''' Start of row 41: 1231 - 1 = 1230 = 41 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField1231_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1231.Click
        ' Row 41, column 0. Name numbers 1231 to 1260 all belong to row 41.
        script.Action(41, 0)
    End Sub
    ''' <summary>
    ''' Row 41 runs over names 1231 to 1260, so the column is the name number minus 1231: 1232 -
    ''' 1231 = 1.
    ''' </summary>
    Private Sub PictureBoxField1232_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1232.Click
        script.Action(41, 1)
    End Sub
    Private Sub PictureBoxField1233_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1233.Click
        ' 1233 - 1 = 1232; 1232 \ 30 = 41 and 1232 Mod 30 = 2.
        script.Action(41, 2)
    End Sub
    Private Sub PictureBoxField1234_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1234.Click
        script.Action(41, 3)
    End Sub
    Private Sub PictureBoxField1235_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1235.Click
        ' 1235 - 1231 = 4.
        script.Action(41, 4)
    End Sub
    Private Sub PictureBoxField1236_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1236.Click
        script.Action(41, 5)
    End Sub
    Private Sub PictureBoxField1237_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1237.Click
        ' (41, 6): 41 * 30 + 6 + 1 = 1237.
        script.Action(41, 6)
    End Sub
    Private Sub PictureBoxField1238_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1238.Click
        script.Action(41, 7)
    End Sub
    Private Sub PictureBoxField1239_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1239.Click
        ' 1239 - 1231 = 8.
        script.Action(41, 8)
    End Sub
    ''' <summary>
    ''' Each handler depends only on its own name, its Handles target and its two literals. Any one
    ''' of them can therefore be checked alone against the name rule, without reading its
    ''' neighbours.
    ''' </summary>
    Private Sub PictureBoxField1240_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1240.Click
        ' 1240 - 1 = 1239; 1239 Mod 30 = 9.
        script.Action(41, 9)
    End Sub
    Private Sub PictureBoxField1241_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1241.Click
        script.Action(41, 10)
    End Sub
    Private Sub PictureBoxField1242_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1242.Click
        ' 1242 - 1231 = 11.
        script.Action(41, 11)
    End Sub
    Private Sub PictureBoxField1243_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1243.Click
        script.Action(41, 12)
    End Sub
    Private Sub PictureBoxField1244_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1244.Click
        ' 1244 - 1 = 1243 = 1230 + 13.
        script.Action(41, 13)
    End Sub
    Private Sub PictureBoxField1245_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1245.Click
        script.Action(41, 14)
    End Sub
    Private Sub PictureBoxField1246_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1246.Click
        ' 1246 - 1231 = 15.
        script.Action(41, 15)
    End Sub
    Private Sub PictureBoxField1247_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1247.Click
        script.Action(41, 16)
    End Sub
    Private Sub PictureBoxField1248_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1248.Click
        ' (41, 17): 1230 + 17 + 1 = 1248.
        script.Action(41, 17)
    End Sub
    Private Sub PictureBoxField1249_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1249.Click
        script.Action(41, 18)
    End Sub
    Private Sub PictureBoxField1250_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1250.Click
        ' 1250 - 1 = 1249; 1249 \ 30 = 41 and 1249 Mod 30 = 19.
        script.Action(41, 19)
    End Sub
    Private Sub PictureBoxField1251_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1251.Click
        script.Action(41, 20)
    End Sub
    Private Sub PictureBoxField1252_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1252.Click
        ' 1252 - 1231 = 21.
        script.Action(41, 21)
    End Sub
    Private Sub PictureBoxField1253_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1253.Click
        script.Action(41, 22)
    End Sub
    Private Sub PictureBoxField1254_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1254.Click
        ' 1254 - 1 = 1253; 1253 Mod 30 = 23.
        script.Action(41, 23)
    End Sub
    Private Sub PictureBoxField1255_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1255.Click
        script.Action(41, 24)
    End Sub
    Private Sub PictureBoxField1256_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1256.Click
        ' 1256 - 1231 = 25.
        script.Action(41, 25)
    End Sub
    Private Sub PictureBoxField1257_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1257.Click
        script.Action(41, 26)
    End Sub
    Private Sub PictureBoxField1258_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1258.Click
        ' 1258 - 1 = 1257 = 41 * 30 + 27.
        script.Action(41, 27)
    End Sub
    Private Sub PictureBoxField1259_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1259.Click
        ' 1259 - 1231 = 28.
        script.Action(41, 28)
    End Sub
    ''' <summary>
    ''' Last cell of row 41: 41 * 30 + 29 + 1 = 1260.
    ''' </summary>
    Private Sub PictureBoxField1260_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1260.Click
        ' 1260 - 1 = 1259; 1259 Mod 30 = 29, closing row 41.
        script.Action(41, 29)
    End Sub
    ''' <summary>
    ''' Start of row 42: 1261 - 1 = 1260 = 42 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField1261_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1261.Click
        ' Row 42, column 0. Name numbers 1261 to 1290 all belong to row 42.
        script.Action(42, 0)
    End Sub
    ''' <summary>
    ''' Row 42 covers names 1261 to 1290, with column = name number - 1261, so 1262 gives column 1.
    ''' </summary>
    Private Sub PictureBoxField1262_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1262.Click
        script.Action(42, 1)
    End Sub
    Private Sub PictureBoxField1263_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1263.Click
        ' 1263 - 1 = 1262; 1262 \ 30 = 42 and 1262 Mod 30 = 2.
        script.Action(42, 2)
    End Sub
    Private Sub PictureBoxField1264_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1264.Click
        script.Action(42, 3)
    End Sub
    Private Sub PictureBoxField1265_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1265.Click
        ' 1265 - 1261 = 4.
        script.Action(42, 4)
    End Sub
    Private Sub PictureBoxField1266_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1266.Click
        script.Action(42, 5)
    End Sub
    Private Sub PictureBoxField1267_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1267.Click
        ' (42, 6): 42 * 30 + 6 + 1 = 1267.
        script.Action(42, 6)
    End Sub
    Private Sub PictureBoxField1268_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1268.Click
        script.Action(42, 7)
    End Sub
    Private Sub PictureBoxField1269_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1269.Click
        ' 1269 - 1261 = 8.
        script.Action(42, 8)
    End Sub
    Private Sub PictureBoxField1270_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1270.Click
        script.Action(42, 9)
    End Sub
    Private Sub PictureBoxField1271_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1271.Click
        ' 1271 - 1 = 1270; 1270 \ 30 = 42 and 1270 Mod 30 = 10.
        script.Action(42, 10)
    End Sub
    Private Sub PictureBoxField1272_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1272.Click
        script.Action(42, 11)
    End Sub
    Private Sub PictureBoxField1273_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1273.Click
        ' 1273 - 1261 = 12.
        script.Action(42, 12)
    End Sub
    Private Sub PictureBoxField1274_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1274.Click
        script.Action(42, 13)
    End Sub
    Private Sub PictureBoxField1275_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1275.Click
        ' 1275 - 1 = 1274 = 1260 + 14.
        script.Action(42, 14)
    End Sub
    Private Sub PictureBoxField1276_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1276.Click
        script.Action(42, 15)
    End Sub
    Private Sub PictureBoxField1277_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1277.Click
        ' 1277 - 1261 = 16.
        script.Action(42, 16)
    End Sub
    Private Sub PictureBoxField1278_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1278.Click
        script.Action(42, 17)
    End Sub
    Private Sub PictureBoxField1279_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1279.Click
        ' 1279 - 1 = 1278; 1278 Mod 30 = 18.
        script.Action(42, 18)
    End Sub
    Private Sub PictureBoxField1280_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1280.Click
        script.Action(42, 19)
    End Sub
    Private Sub PictureBoxField1281_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1281.Click
        ' 1281 - 1261 = 20.
        script.Action(42, 20)
    End Sub
    Private Sub PictureBoxField1282_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1282.Click
        script.Action(42, 21)
    End Sub
    Private Sub PictureBoxField1283_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1283.Click
        ' (42, 22): 1260 + 22 + 1 = 1283.
        script.Action(42, 22)
    End Sub
    Private Sub PictureBoxField1284_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1284.Click
        script.Action(42, 23)
    End Sub
    Private Sub PictureBoxField1285_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1285.Click
        ' 1285 - 1 = 1284; 1284 Mod 30 = 24.
        script.Action(42, 24)
    End Sub
    Private Sub PictureBoxField1286_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1286.Click
        script.Action(42, 25)
    End Sub
    Private Sub PictureBoxField1287_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1287.Click
        ' 1287 - 1261 = 26.
        script.Action(42, 26)
    End Sub
    Private Sub PictureBoxField1288_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1288.Click
        script.Action(42, 27)
    End Sub
    Private Sub PictureBoxField1289_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1289.Click
        ' 1289 - 1 = 1288 = 42 * 30 + 28.
        script.Action(42, 28)
    End Sub
    ''' <summary>
    ''' Last cell of row 42: 42 * 30 + 29 + 1 = 1290.
    ''' </summary>
    Private Sub PictureBoxField1290_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1290.Click
        ' 1290 - 1261 = 29, the last cell before the row number rises to 43.
        script.Action(42, 29)
    End Sub
    ''' <summary>
    ''' Start of row 43: 1291 - 1 = 1290 = 43 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField1291_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1291.Click
        ' Row 43, column 0. Name numbers 1291 to 1320 all belong to row 43.
        script.Action(43, 0)
    End Sub
    ''' <summary>
    ''' Row 43 starts at name 1291, so column = name number - 1291, and 1292 gives column 1.
    ''' </summary>
    Private Sub PictureBoxField1292_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1292.Click
        script.Action(43, 1)
    End Sub
    Private Sub PictureBoxField1293_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1293.Click
        ' 1293 - 1 = 1292; 1292 \ 30 = 43 and 1292 Mod 30 = 2.
        script.Action(43, 2)
    End Sub
    Private Sub PictureBoxField1294_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1294.Click
        script.Action(43, 3)
    End Sub
    Private Sub PictureBoxField1295_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1295.Click
        ' 1295 - 1291 = 4.
        script.Action(43, 4)
    End Sub
    Private Sub PictureBoxField1296_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1296.Click
        script.Action(43, 5)
    End Sub
    Private Sub PictureBoxField1297_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1297.Click
        ' (43, 6): 43 * 30 + 6 + 1 = 1297.
        script.Action(43, 6)
    End Sub
    Private Sub PictureBoxField1298_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1298.Click
        script.Action(43, 7)
    End Sub
    Private Sub PictureBoxField1299_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1299.Click
        ' 1299 - 1291 = 8.
        script.Action(43, 8)
    End Sub
    ''' <summary>
    ''' Name number 1300 still lies in row 43, because 1300 - 1 = 1299 and 1299 \ 30 = 43 with
    ''' remainder 9.
    ''' </summary>
    Private Sub PictureBoxField1300_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1300.Click
        script.Action(43, 9)
    End Sub
    Private Sub PictureBoxField1301_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1301.Click
        script.Action(43, 10)
    End Sub
    Private Sub PictureBoxField1302_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1302.Click
        ' 1302 - 1291 = 11.
        script.Action(43, 11)
    End Sub
    Private Sub PictureBoxField1303_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1303.Click
        script.Action(43, 12)
    End Sub
    Private Sub PictureBoxField1304_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1304.Click
        ' 1304 - 1 = 1303 = 1290 + 13.
        script.Action(43, 13)
    End Sub
    Private Sub PictureBoxField1305_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1305.Click
        script.Action(43, 14)
    End Sub
    Private Sub PictureBoxField1306_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1306.Click
        ' 1306 - 1291 = 15.
        script.Action(43, 15)
    End Sub
    Private Sub PictureBoxField1307_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1307.Click
        script.Action(43, 16)
    End Sub
    Private Sub PictureBoxField1308_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1308.Click
        ' (43, 17): 1290 + 17 + 1 = 1308.
        script.Action(43, 17)
    End Sub
    Private Sub PictureBoxField1309_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1309.Click
        script.Action(43, 18)
    End Sub
    Private Sub PictureBoxField1310_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1310.Click
        ' 1310 - 1 = 1309; 1309 Mod 30 = 19.
        script.Action(43, 19)
    End Sub
    Private Sub PictureBoxField1311_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1311.Click
        script.Action(43, 20)
    End Sub
    Private Sub PictureBoxField1312_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1312.Click
        ' 1312 - 1291 = 21.
        script.Action(43, 21)
    End Sub
    Private Sub PictureBoxField1313_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1313.Click
        script.Action(43, 22)
    End Sub
    Private Sub PictureBoxField1314_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1314.Click
        ' 1314 - 1 = 1313; 1313 Mod 30 = 23.
        script.Action(43, 23)
    End Sub
    Private Sub PictureBoxField1315_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1315.Click
        script.Action(43, 24)
    End Sub
    Private Sub PictureBoxField1316_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1316.Click
        ' 1316 - 1291 = 25.
        script.Action(43, 25)
    End Sub
    Private Sub PictureBoxField1317_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1317.Click
        script.Action(43, 26)
    End Sub
    Private Sub PictureBoxField1318_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1318.Click
        ' 1318 - 1 = 1317 = 43 * 30 + 27.
        script.Action(43, 27)
    End Sub
    Private Sub PictureBoxField1319_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1319.Click
        ' 1319 - 1291 = 28.
        script.Action(43, 28)
    End Sub
    ''' <summary>
    ''' Last cell of row 43: 43 * 30 + 29 + 1 = 1320.
    ''' </summary>
    Private Sub PictureBoxField1320_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1320.Click
        ' 1320 - 1 = 1319; 1319 \ 30 = 43 and 1319 Mod 30 = 29.
        script.Action(43, 29)
    End Sub
    ''' <summary>
    ''' Start of row 44: 1321 - 1 = 1320 = 44 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField1321_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1321.Click
        ' Row 44, column 0. The same formula holds for every later box in this row.
        script.Action(44, 0)
    End Sub
    ''' <summary>
    ''' Row 44 starts at name 1321, so column = name number - 1321, and 1322 gives column 1.
    ''' </summary>
    Private Sub PictureBoxField1322_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1322.Click
        script.Action(44, 1)
    End Sub
    Private Sub PictureBoxField1323_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1323.Click
        ' 1323 - 1 = 1322; 1322 \ 30 = 44 and 1322 Mod 30 = 2.
        script.Action(44, 2)
    End Sub
    Private Sub PictureBoxField1324_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1324.Click
        script.Action(44, 3)
    End Sub
    Private Sub PictureBoxField1325_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1325.Click
        ' 1325 - 1321 = 4.
        script.Action(44, 4)
    End Sub
    Private Sub PictureBoxField1326_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1326.Click
        script.Action(44, 5)
    End Sub
    Private Sub PictureBoxField1327_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1327.Click
        ' (44, 6): 44 * 30 + 6 + 1 = 1327.
        script.Action(44, 6)
    End Sub
    Private Sub PictureBoxField1328_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1328.Click
        script.Action(44, 7)
    End Sub
    Private Sub PictureBoxField1329_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1329.Click
        ' 1329 - 1321 = 8.
        script.Action(44, 8)
    End Sub
    Private Sub PictureBoxField1330_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1330.Click
        script.Action(44, 9)
    End Sub
    Private Sub PictureBoxField1331_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1331.Click
        ' 1331 - 1 = 1330; 1330 \ 30 = 44 and 1330 Mod 30 = 10.
        script.Action(44, 10)
    End Sub
    Private Sub PictureBoxField1332_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1332.Click
        script.Action(44, 11)
    End Sub
    Private Sub PictureBoxField1333_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1333.Click
        ' 1333 - 1321 = 12.
        script.Action(44, 12)
    End Sub
    Private Sub PictureBoxField1334_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1334.Click
        script.Action(44, 13)
    End Sub
    Private Sub PictureBoxField1335_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1335.Click
        ' 1335 - 1 = 1334 = 1320 + 14.
        script.Action(44, 14)
    End Sub
    Private Sub PictureBoxField1336_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1336.Click
        ' 1336 - 1321 = 15.
        script.Action(44, 15)
    End Sub
    ''' <summary>
    ''' Worked example: 1337 - 1 = 1336. 1336 \ 30 = 44 and 1336 Mod 30 = 16, giving (44, 16).
    ''' </summary>
    Private Sub PictureBoxField1337_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1337.Click
        script.Action(44, 16)
    End Sub
    Private Sub PictureBoxField1338_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1338.Click
        ' 1338 - 1321 = 17.
        script.Action(44, 17)
    End Sub
    Private Sub PictureBoxField1339_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1339.Click
        script.Action(44, 18)
    End Sub
    Private Sub PictureBoxField1340_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1340.Click
        ' 1340 - 1 = 1339; 1339 Mod 30 = 19.
        script.Action(44, 19)
    End Sub
    Private Sub PictureBoxField1341_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1341.Click
        ' 1341 - 1321 = 20. One more handler follows, and the run of handlers ends with it at
        ' column 21 of row 44.
        script.Action(44, 20)
    End Sub
    ''' <summary>
    ''' The last handler in this file follows the same rule: 1342 - 1 = 1341. 1341 \ 30 = 44 and
    ''' 1341 Mod 30 = 21.
    ''' </summary>
    Private Sub PictureBoxField1342_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField1342.Click
        ' Row 44, column 21. Any new cell handler added after this one must continue the sequence,
        ' with name number minus 1 equal to row * 30 + column.
        script.Action(44, 21)
    End Sub
End Class
