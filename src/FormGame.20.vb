' Reports which board square the pointer has just entered by calling script.ShowUnitInfo with that
' square's row and column, one MouseEnter handler per picture box. Windows Forms raises MouseEnter
' when the pointer crosses into a box, and the Handles clause routes it to the matching handler.
' That handler passes two fixed integer literals and returns. No handler reads any field but
' script or keeps anything between calls. The boxes here run in row-major order from row 38,
' column 13 through row 45, column 18.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler hard-codes its own square. The number in the control name equals row * 30 +
    ''' column + 1, so PictureBoxField1154 is row 38, column 13 (38 * 30 + 13 + 1 = 1154). A row
    ''' holds columns 0 through 29, and the name number keeps counting across row breaks. To find
    ''' the square for any box, subtract 1 and divide by 30: the quotient is the row and the
    ''' remainder is the column.
    ''' </summary>
    Private Sub PictureBoxField1154_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1154.MouseEnter
        ' The row goes first and the column second. Swapping them, as in (13, 38), would ask for a
        ' column past 29. MouseEnter is raised once when the pointer crosses into the box, not on
        ' every move inside it, so the details change only when another square is entered.
        script.ShowUnitInfo(38, 13)
    End Sub

    ''' <summary>
    ''' Windows Forms raises this event on the UI thread. The board does not repaint while
    ''' ShowUnitInfo is running, so slow work there holds up the screen.
    ''' </summary>
    Private Sub PictureBoxField1155_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1155.MouseEnter
        ' Neither sender nor e is read, so the square comes only from these two literals. If a box
        ' is moved on the form, it keeps reporting the row and column written here until the
        ' literals are changed to match.
        script.ShowUnitInfo(38, 14)
    End Sub

    ''' <summary>
    ''' Decoding the name: 1156 - 1 = 1155, 1155 \ 30 = 38 and 1155 Mod 30 = 15, so this box stands
    ''' for row 38, column 15.
    ''' </summary>
    Private Sub PictureBoxField1156_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1156.MouseEnter
        ' Nothing here catches exceptions, so anything ShowUnitInfo throws leaves this handler and
        ' surfaces from the MouseEnter dispatch for this box.
        script.ShowUnitInfo(38, 15)
    End Sub

    ''' <summary>
    ''' 1157 = 38 * 30 + 16 + 1; the column grows by one with each box in this run while the row
    ''' stays at 38.
    ''' </summary>
    Private Sub PictureBoxField1157_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1157.MouseEnter
        script.ShowUnitInfo(38, 16)
    End Sub

    ''' <summary>
    ''' 1158 - 1 = 1157, giving quotient 38 and remainder 17.
    ''' </summary>
    Private Sub PictureBoxField1158_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1158.MouseEnter
        ' The Handles clause alone routes events here. Renaming PictureBoxField1158 on the form
        ' means editing that clause too, or the clause no longer names an existing WithEvents
        ' member and the project does not compile.
        script.ShowUnitInfo(38, 17)
    End Sub

    ''' <summary>
    ''' 1159 = 38 * 30 + 18 + 1.
    ''' </summary>
    Private Sub PictureBoxField1159_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1159.MouseEnter
        script.ShowUnitInfo(38, 18)
    End Sub

    ''' <summary>
    ''' For 1160, 1159 \ 30 = 38 and 1159 Mod 30 = 19.
    ''' </summary>
    Private Sub PictureBoxField1160_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1160.MouseEnter
        ' Throughout row 38 the column literal equals the name number minus 1141, since 1141 = 38
        ' * 30 + 1; here 1160 - 1141 = 19.
        script.ShowUnitInfo(38, 19)
    End Sub

    ''' <summary>
    ''' 1161 = 38 * 30 + 20 + 1, row 38 column 20.
    ''' </summary>
    Private Sub PictureBoxField1161_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1161.MouseEnter
        script.ShowUnitInfo(38, 20)
    End Sub

    ''' <summary>
    ''' 1162 - 1 = 1161: quotient 38, remainder 21.
    ''' </summary>
    Private Sub PictureBoxField1162_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1162.MouseEnter
        script.ShowUnitInfo(38, 21)
    End Sub

    ''' <summary>
    ''' 1163 = 1140 + 22 + 1, where 1140 = 38 * 30.
    ''' </summary>
    Private Sub PictureBoxField1163_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1163.MouseEnter
        ' EventArgs carries no pointer position, so the call cannot tell where inside the box the
        ' pointer entered; only the square's row and column reach ShowUnitInfo.
        script.ShowUnitInfo(38, 22)
    End Sub

    ''' <summary>
    ''' 1164 - 1 = 1163, and 1163 - 1140 = 23 is the column.
    ''' </summary>
    Private Sub PictureBoxField1164_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1164.MouseEnter
        script.ShowUnitInfo(38, 23)
    End Sub

    ''' <summary>
    ''' 1165 = 38 * 30 + 24 + 1.
    ''' </summary>
    Private Sub PictureBoxField1165_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1165.MouseEnter
        script.ShowUnitInfo(38, 24)
    End Sub

    ''' <summary>
    ''' 1166 leaves remainder 25 after subtracting 1 and dividing by 30.
    ''' </summary>
    Private Sub PictureBoxField1166_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1166.MouseEnter
        script.ShowUnitInfo(38, 25)
    End Sub

    ''' <summary>
    ''' 1167 - 1141 = 26, the column for this box in row 38.
    ''' </summary>
    Private Sub PictureBoxField1167_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1167.MouseEnter
        script.ShowUnitInfo(38, 26)
    End Sub

    ''' <summary>
    ''' 1168 = 38 * 30 + 27 + 1.
    ''' </summary>
    Private Sub PictureBoxField1168_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1168.MouseEnter
        script.ShowUnitInfo(38, 27)
    End Sub

    ''' <summary>
    ''' 1169 decodes to row 38, column 28, one square before the row's last column.
    ''' </summary>
    Private Sub PictureBoxField1169_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1169.MouseEnter
        ' Nothing checks that these literals agree with the control name. A mistyped pair still
        ' compiles and reports the wrong square when the pointer enters this box.
        script.ShowUnitInfo(38, 28)
    End Sub

    ''' <summary>
    ''' This is the last column of row 38: 1170 = 38 * 30 + 29 + 1. A column above 29 would collide
    ''' with the name number of the next row's first squares.
    ''' </summary>
    Private Sub PictureBoxField1170_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1170.MouseEnter
        ' Column 29 is the highest column passed anywhere in these handlers; every pair keeps the
        ' column between 0 and 29.
        script.ShowUnitInfo(38, 29)
    End Sub

    ''' <summary>
    ''' The previous box, 1170, ended row 38. This one, 1171 = 39 * 30 + 0 + 1, starts row 39 at
    ''' column 0.
    ''' </summary>
    Private Sub PictureBoxField1171_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1171.MouseEnter
        ' At each row break, such as 1170 to 1171, the row literal rises by one and the column
        ' wraps from 29 to 0. Between other neighbouring names only the column changes.
        script.ShowUnitInfo(39, 0)
    End Sub

    ''' <summary>
    ''' 1172 - 1 = 1171: 1171 \ 30 = 39 and 1171 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField1172_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1172.MouseEnter
        ' In row 39 the column is the name number minus 1171, because 39 * 30 + 1 = 1171; here
        ' 1172 - 1171 = 1.
        script.ShowUnitInfo(39, 1)
    End Sub

    ''' <summary>
    ''' 1173 = 39 * 30 + 2 + 1.
    ''' </summary>
    Private Sub PictureBoxField1173_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1173.MouseEnter
        script.ShowUnitInfo(39, 2)
    End Sub

    ''' <summary>
    ''' 1174 decodes to quotient 39, remainder 3.
    ''' </summary>
    Private Sub PictureBoxField1174_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1174.MouseEnter
        script.ShowUnitInfo(39, 3)
    End Sub

    ''' <summary>
    ''' 1175 = 1170 + 4 + 1, with 1170 = 39 * 30.
    ''' </summary>
    Private Sub PictureBoxField1175_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1175.MouseEnter
        ' Being Private, this handler cannot be called from outside FormGame. The Handles wiring
        ' on PictureBoxField1175 invokes it when the pointer enters that box.
        script.ShowUnitInfo(39, 4)
    End Sub

    ''' <summary>
    ''' 1176 - 1 = 1175, giving row 39 and column 5.
    ''' </summary>
    Private Sub PictureBoxField1176_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1176.MouseEnter
        script.ShowUnitInfo(39, 5)
    End Sub

    ''' <summary>
    ''' 1177 = 39 * 30 + 6 + 1.
    ''' </summary>
    Private Sub PictureBoxField1177_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1177.MouseEnter
        script.ShowUnitInfo(39, 6)
    End Sub

    ''' <summary>
    ''' 1178 - 1171 = 7, the column in row 39.
    ''' </summary>
    Private Sub PictureBoxField1178_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1178.MouseEnter
        script.ShowUnitInfo(39, 7)
    End Sub

    ''' <summary>
    ''' 1179 leaves remainder 8 after subtracting 1 and dividing by 30.
    ''' </summary>
    Private Sub PictureBoxField1179_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1179.MouseEnter
        script.ShowUnitInfo(39, 8)
    End Sub

    ''' <summary>
    ''' 1180 = 39 * 30 + 9 + 1; a name ending in 0 does not mean column 0 here.
    ''' </summary>
    Private Sub PictureBoxField1180_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1180.MouseEnter
        ' Only MouseEnter is handled in this file, so leaving the box makes no call. The last call
        ' made is always for whichever square was entered most recently.
        script.ShowUnitInfo(39, 9)
    End Sub

    ''' <summary>
    ''' 1181 - 1 = 1180: quotient 39, remainder 10.
    ''' </summary>
    Private Sub PictureBoxField1181_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1181.MouseEnter
        script.ShowUnitInfo(39, 10)
    End Sub

    ''' <summary>
    ''' 1182 = 1170 + 11 + 1.
    ''' </summary>
    Private Sub PictureBoxField1182_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1182.MouseEnter
        script.ShowUnitInfo(39, 11)
    End Sub

    ''' <summary>
    ''' 1183 decodes to row 39, column 12.
    ''' </summary>
    Private Sub PictureBoxField1183_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1183.MouseEnter
        script.ShowUnitInfo(39, 12)
    End Sub

    ''' <summary>
    ''' 1184 = 39 * 30 + 13 + 1. This is the same column as box 1154 one row earlier, since the two
    ''' names differ by exactly 30.
    ''' </summary>
    Private Sub PictureBoxField1184_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1184.MouseEnter
        ' Names 30 apart share a column and differ by one row. This pair, (39, 13), follows the
        ' (38, 13) sent by PictureBoxField1154.
        script.ShowUnitInfo(39, 13)
    End Sub

    ''' <summary>
    ''' 1185 - 1171 = 14, the column.
    ''' </summary>
    Private Sub PictureBoxField1185_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1185.MouseEnter
        script.ShowUnitInfo(39, 14)
    End Sub

    ''' <summary>
    ''' 1186 = 39 * 30 + 15 + 1.
    ''' </summary>
    Private Sub PictureBoxField1186_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1186.MouseEnter
        script.ShowUnitInfo(39, 15)
    End Sub

    ''' <summary>
    ''' 1187 decodes to quotient 39, remainder 16.
    ''' </summary>
    Private Sub PictureBoxField1187_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1187.MouseEnter
        script.ShowUnitInfo(39, 16)
    End Sub

    ''' <summary>
    ''' 1188 - 1 = 1187, and 1187 Mod 30 = 17.
    ''' </summary>
    Private Sub PictureBoxField1188_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1188.MouseEnter
        script.ShowUnitInfo(39, 17)
    End Sub

    ''' <summary>
    ''' 1189 = 1170 + 18 + 1.
    ''' </summary>
    Private Sub PictureBoxField1189_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1189.MouseEnter
        script.ShowUnitInfo(39, 18)
    End Sub

    ''' <summary>
    ''' 1190 - 1171 = 19.
    ''' </summary>
    Private Sub PictureBoxField1190_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1190.MouseEnter
        script.ShowUnitInfo(39, 19)
    End Sub

    ''' <summary>
    ''' 1191 = 39 * 30 + 20 + 1.
    ''' </summary>
    Private Sub PictureBoxField1191_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1191.MouseEnter
        script.ShowUnitInfo(39, 20)
    End Sub

    ''' <summary>
    ''' 1192 decodes to row 39, column 21.
    ''' </summary>
    Private Sub PictureBoxField1192_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1192.MouseEnter
        script.ShowUnitInfo(39, 21)
    End Sub

    ''' <summary>
    ''' 1193 - 1 = 1192: 39 remainder 22.
    ''' </summary>
    Private Sub PictureBoxField1193_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1193.MouseEnter
        script.ShowUnitInfo(39, 22)
    End Sub

    ''' <summary>
    ''' 1194 = 39 * 30 + 23 + 1.
    ''' </summary>
    Private Sub PictureBoxField1194_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1194.MouseEnter
        script.ShowUnitInfo(39, 23)
    End Sub

    ''' <summary>
    ''' 1195 - 1171 = 24, the column for row 39.
    ''' </summary>
    Private Sub PictureBoxField1195_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1195.MouseEnter
        script.ShowUnitInfo(39, 24)
    End Sub

    ''' <summary>
    ''' 1196 decodes to remainder 25.
    ''' </summary>
    Private Sub PictureBoxField1196_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1196.MouseEnter
        script.ShowUnitInfo(39, 25)
    End Sub

    ''' <summary>
    ''' 1197 = 1170 + 26 + 1.
    ''' </summary>
    Private Sub PictureBoxField1197_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1197.MouseEnter
        script.ShowUnitInfo(39, 26)
    End Sub

    ''' <summary>
    ''' 1198 - 1 = 1197: quotient 39, remainder 27.
    ''' </summary>
    Private Sub PictureBoxField1198_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1198.MouseEnter
        script.ShowUnitInfo(39, 27)
    End Sub

    ''' <summary>
    ''' 1199 = 39 * 30 + 28 + 1, the second-to-last column of row 39.
    ''' </summary>
    Private Sub PictureBoxField1199_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1199.MouseEnter
        script.ShowUnitInfo(39, 28)
    End Sub

    ''' <summary>
    ''' This ends row 39 at column 29: 1200 = 39 * 30 + 29 + 1.
    ''' </summary>
    Private Sub PictureBoxField1200_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1200.MouseEnter
        ' The check also runs backwards: (1200 - 1) \ 30 = 39 and (1200 - 1) Mod 30 = 29, the
        ' literals passed here.
        script.ShowUnitInfo(39, 29)
    End Sub

    ''' <summary>
    ''' Row 40 starts here: 1201 = 40 * 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField1201_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1201.MouseEnter
        ' (1201 - 1) \ 30 = 40 with remainder 0, so the column literal is 0, not 1. Columns count
        ' from zero while name numbers count from one.
        script.ShowUnitInfo(40, 0)
    End Sub

    ''' <summary>
    ''' 1202 - 1 = 1201: quotient 40, remainder 1.
    ''' </summary>
    Private Sub PictureBoxField1202_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1202.MouseEnter
        ' In row 40 the column is the name number minus 1201, since 40 * 30 + 1 = 1201; here 1202
        ' - 1201 = 1.
        script.ShowUnitInfo(40, 1)
    End Sub

    ''' <summary>
    ''' 1203 = 40 * 30 + 2 + 1.
    ''' </summary>
    Private Sub PictureBoxField1203_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1203.MouseEnter
        script.ShowUnitInfo(40, 2)
    End Sub

    ''' <summary>
    ''' 1204 decodes to row 40, column 3.
    ''' </summary>
    Private Sub PictureBoxField1204_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1204.MouseEnter
        script.ShowUnitInfo(40, 3)
    End Sub

    ''' <summary>
    ''' 1205 = 1200 + 4 + 1, with 1200 = 40 * 30.
    ''' </summary>
    Private Sub PictureBoxField1205_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1205.MouseEnter
        script.ShowUnitInfo(40, 4)
    End Sub

    ''' <summary>
    ''' 1206 - 1201 = 5.
    ''' </summary>
    Private Sub PictureBoxField1206_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1206.MouseEnter
        script.ShowUnitInfo(40, 5)
    End Sub

    ''' <summary>
    ''' 1207 - 1 = 1206: 40 remainder 6.
    ''' </summary>
    Private Sub PictureBoxField1207_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1207.MouseEnter
        script.ShowUnitInfo(40, 6)
    End Sub

    ''' <summary>
    ''' 1208 = 40 * 30 + 7 + 1.
    ''' </summary>
    Private Sub PictureBoxField1208_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1208.MouseEnter
        script.ShowUnitInfo(40, 7)
    End Sub

    ''' <summary>
    ''' 1209 decodes to column 8.
    ''' </summary>
    Private Sub PictureBoxField1209_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1209.MouseEnter
        script.ShowUnitInfo(40, 8)
    End Sub

    ''' <summary>
    ''' 1210 - 1201 = 9.
    ''' </summary>
    Private Sub PictureBoxField1210_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1210.MouseEnter
        script.ShowUnitInfo(40, 9)
    End Sub

    ''' <summary>
    ''' 1211 = 1200 + 10 + 1.
    ''' </summary>
    Private Sub PictureBoxField1211_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1211.MouseEnter
        ' Every pair in this file is distinct, one per name number. If two boxes passed the same
        ' pair, both would report that square and some square would go unreported.
        script.ShowUnitInfo(40, 10)
    End Sub

    ''' <summary>
    ''' 1212 - 1 = 1211: quotient 40, remainder 11.
    ''' </summary>
    Private Sub PictureBoxField1212_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1212.MouseEnter
        script.ShowUnitInfo(40, 11)
    End Sub

    ''' <summary>
    ''' 1213 = 40 * 30 + 12 + 1.
    ''' </summary>
    Private Sub PictureBoxField1213_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1213.MouseEnter
        script.ShowUnitInfo(40, 12)
    End Sub

    ''' <summary>
    ''' 1214 decodes to row 40, column 13. It is 60 names after 1154, so two rows on in the same
    ''' column.
    ''' </summary>
    Private Sub PictureBoxField1214_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1214.MouseEnter
        script.ShowUnitInfo(40, 13)
    End Sub

    ''' <summary>
    ''' 1215 - 1201 = 14.
    ''' </summary>
    Private Sub PictureBoxField1215_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1215.MouseEnter
        script.ShowUnitInfo(40, 14)
    End Sub

    ''' <summary>
    ''' 1216 = 1200 + 15 + 1.
    ''' </summary>
    Private Sub PictureBoxField1216_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1216.MouseEnter
        script.ShowUnitInfo(40, 15)
    End Sub

    ''' <summary>
    ''' 1217 - 1 = 1216: 40 remainder 16.
    ''' </summary>
    Private Sub PictureBoxField1217_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1217.MouseEnter
        script.ShowUnitInfo(40, 16)
    End Sub

    ''' <summary>
    ''' 1218 = 40 * 30 + 17 + 1.
    ''' </summary>
    Private Sub PictureBoxField1218_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1218.MouseEnter
        script.ShowUnitInfo(40, 17)
    End Sub

    ''' <summary>
    ''' 1219 decodes to column 18.
    ''' </summary>
    Private Sub PictureBoxField1219_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1219.MouseEnter
        script.ShowUnitInfo(40, 18)
    End Sub

    ''' <summary>
    ''' 1220 - 1201 = 19.
    ''' </summary>
    Private Sub PictureBoxField1220_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1220.MouseEnter
        ' The handler is a Sub with this one statement, so any visible effect of entering the box
        ' comes from ShowUnitInfo itself.
        script.ShowUnitInfo(40, 19)
    End Sub

    ''' <summary>
    ''' 1221 = 1200 + 20 + 1.
    ''' </summary>
    Private Sub PictureBoxField1221_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1221.MouseEnter
        script.ShowUnitInfo(40, 20)
    End Sub

    ''' <summary>
    ''' 1222 - 1 = 1221: quotient 40, remainder 21.
    ''' </summary>
    Private Sub PictureBoxField1222_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1222.MouseEnter
        script.ShowUnitInfo(40, 21)
    End Sub

    ''' <summary>
    ''' 1223 = 40 * 30 + 22 + 1.
    ''' </summary>
    Private Sub PictureBoxField1223_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1223.MouseEnter
        script.ShowUnitInfo(40, 22)
    End Sub

    ''' <summary>
    ''' 1224 decodes to row 40, column 23.
    ''' </summary>
    Private Sub PictureBoxField1224_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1224.MouseEnter
        script.ShowUnitInfo(40, 23)
    End Sub

    ''' <summary>
    ''' 1225 - 1201 = 24.
    ''' </summary>
    Private Sub PictureBoxField1225_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1225.MouseEnter
        script.ShowUnitInfo(40, 24)
    End Sub

    ''' <summary>
    ''' 1226 = 1200 + 25 + 1.
    ''' </summary>
    Private Sub PictureBoxField1226_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1226.MouseEnter
        script.ShowUnitInfo(40, 25)
    End Sub

    ''' <summary>
    ''' 1227 - 1 = 1226: 40 remainder 26.
    ''' </summary>
    Private Sub PictureBoxField1227_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1227.MouseEnter
        script.ShowUnitInfo(40, 26)
    End Sub

    ''' <summary>
    ''' 1228 = 40 * 30 + 27 + 1.
    ''' </summary>
    Private Sub PictureBoxField1228_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1228.MouseEnter
        script.ShowUnitInfo(40, 27)
    End Sub

    ''' <summary>
    ''' 1229 decodes to column 28.
    ''' </summary>
    Private Sub PictureBoxField1229_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1229.MouseEnter
        script.ShowUnitInfo(40, 28)
    End Sub

    ''' <summary>
    ''' This ends row 40 at column 29: 1230 = 40 * 30 + 29 + 1.
    ''' </summary>
    Private Sub PictureBoxField1230_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1230.MouseEnter
        ' (1230 - 1) Mod 30 = 29 confirms the last column; the next name, 1231, wraps to column 0
        ' of row 41.
        script.ShowUnitInfo(40, 29)
    End Sub

    ''' <summary>
    ''' Row 41 starts here: 1231 = 41 * 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField1231_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1231.MouseEnter
        ' A row break skips no names: 1230 ends row 40 and 1231 begins row 41 with nothing between
        ' them.
        script.ShowUnitInfo(41, 0)
    End Sub

    ''' <summary>
    ''' 1232 - 1 = 1231: quotient 41, remainder 1.
    ''' </summary>
    Private Sub PictureBoxField1232_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1232.MouseEnter
        ' In row 41 the column is the name number minus 1231, since 41 * 30 + 1 = 1231; here 1232
        ' - 1231 = 1.
        script.ShowUnitInfo(41, 1)
    End Sub

    ''' <summary>
    ''' 1233 = 41 * 30 + 2 + 1.
    ''' </summary>
    Private Sub PictureBoxField1233_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1233.MouseEnter
        script.ShowUnitInfo(41, 2)
    End Sub

    ''' <summary>
    ''' 1234 decodes to row 41, column 3.
    ''' </summary>
    Private Sub PictureBoxField1234_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1234.MouseEnter
        script.ShowUnitInfo(41, 3)
    End Sub

    ''' <summary>
    ''' 1235 = 1230 + 4 + 1, with 1230 = 41 * 30.
    ''' </summary>
    Private Sub PictureBoxField1235_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1235.MouseEnter
        script.ShowUnitInfo(41, 4)
    End Sub

    ''' <summary>
    ''' 1236 - 1231 = 5.
    ''' </summary>
    Private Sub PictureBoxField1236_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1236.MouseEnter
        script.ShowUnitInfo(41, 5)
    End Sub

    ''' <summary>
    ''' 1237 - 1 = 1236: 41 remainder 6.
    ''' </summary>
    Private Sub PictureBoxField1237_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1237.MouseEnter
        script.ShowUnitInfo(41, 6)
    End Sub

    ''' <summary>
    ''' 1238 = 41 * 30 + 7 + 1.
    ''' </summary>
    Private Sub PictureBoxField1238_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1238.MouseEnter
        script.ShowUnitInfo(41, 7)
    End Sub

    ''' <summary>
    ''' 1239 decodes to column 8.
    ''' </summary>
    Private Sub PictureBoxField1239_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1239.MouseEnter
        script.ShowUnitInfo(41, 8)
    End Sub

    ''' <summary>
    ''' 1240 - 1231 = 9.
    ''' </summary>
    Private Sub PictureBoxField1240_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1240.MouseEnter
        script.ShowUnitInfo(41, 9)
    End Sub

    ''' <summary>
    ''' 1241 = 1230 + 10 + 1.
    ''' </summary>
    Private Sub PictureBoxField1241_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1241.MouseEnter
        script.ShowUnitInfo(41, 10)
    End Sub

    ''' <summary>
    ''' 1242 - 1 = 1241: 41 remainder 11.
    ''' </summary>
    Private Sub PictureBoxField1242_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1242.MouseEnter
        script.ShowUnitInfo(41, 11)
    End Sub

    ''' <summary>
    ''' 1243 = 41 * 30 + 12 + 1.
    ''' </summary>
    Private Sub PictureBoxField1243_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1243.MouseEnter
        script.ShowUnitInfo(41, 12)
    End Sub

    ''' <summary>
    ''' 1244 decodes to row 41, column 13, which is 90 names and three rows after 1154.
    ''' </summary>
    Private Sub PictureBoxField1244_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1244.MouseEnter
        ' To point this box at another square, change both literals to the decoded pair of its new
        ' name. Changing only one yields a square that belongs to a different box.
        script.ShowUnitInfo(41, 13)
    End Sub

    ''' <summary>
    ''' 1245 - 1231 = 14.
    ''' </summary>
    Private Sub PictureBoxField1245_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1245.MouseEnter
        script.ShowUnitInfo(41, 14)
    End Sub

    ''' <summary>
    ''' 1246 = 1230 + 15 + 1.
    ''' </summary>
    Private Sub PictureBoxField1246_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1246.MouseEnter
        script.ShowUnitInfo(41, 15)
    End Sub

    ''' <summary>
    ''' 1247 - 1 = 1246: 41 remainder 16.
    ''' </summary>
    Private Sub PictureBoxField1247_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1247.MouseEnter
        script.ShowUnitInfo(41, 16)
    End Sub

    ''' <summary>
    ''' 1248 = 41 * 30 + 17 + 1.
    ''' </summary>
    Private Sub PictureBoxField1248_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1248.MouseEnter
        script.ShowUnitInfo(41, 17)
    End Sub

    ''' <summary>
    ''' 1249 decodes to column 18.
    ''' </summary>
    Private Sub PictureBoxField1249_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1249.MouseEnter
        script.ShowUnitInfo(41, 18)
    End Sub

    ''' <summary>
    ''' 1250 - 1231 = 19.
    ''' </summary>
    Private Sub PictureBoxField1250_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1250.MouseEnter
        script.ShowUnitInfo(41, 19)
    End Sub

    ''' <summary>
    ''' 1251 = 1230 + 20 + 1.
    ''' </summary>
    Private Sub PictureBoxField1251_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1251.MouseEnter
        script.ShowUnitInfo(41, 20)
    End Sub

    ''' <summary>
    ''' 1252 - 1 = 1251: 41 remainder 21.
    ''' </summary>
    Private Sub PictureBoxField1252_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1252.MouseEnter
        script.ShowUnitInfo(41, 21)
    End Sub

    ''' <summary>
    ''' 1253 = 41 * 30 + 22 + 1.
    ''' </summary>
    Private Sub PictureBoxField1253_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1253.MouseEnter
        script.ShowUnitInfo(41, 22)
    End Sub

    ''' <summary>
    ''' 1254 decodes to row 41, column 23.
    ''' </summary>
    Private Sub PictureBoxField1254_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1254.MouseEnter
        script.ShowUnitInfo(41, 23)
    End Sub

    ''' <summary>
    ''' 1255 - 1231 = 24.
    ''' </summary>
    Private Sub PictureBoxField1255_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1255.MouseEnter
        script.ShowUnitInfo(41, 24)
    End Sub

    ''' <summary>
    ''' 1256 = 1230 + 25 + 1.
    ''' </summary>
    Private Sub PictureBoxField1256_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1256.MouseEnter
        script.ShowUnitInfo(41, 25)
    End Sub

    ''' <summary>
    ''' 1257 - 1 = 1256: 41 remainder 26.
    ''' </summary>
    Private Sub PictureBoxField1257_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1257.MouseEnter
        script.ShowUnitInfo(41, 26)
    End Sub

    ''' <summary>
    ''' 1258 = 41 * 30 + 27 + 1.
    ''' </summary>
    Private Sub PictureBoxField1258_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1258.MouseEnter
        script.ShowUnitInfo(41, 27)
    End Sub

    ''' <summary>
    ''' 1259 decodes to column 28.
    ''' </summary>
    Private Sub PictureBoxField1259_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1259.MouseEnter
        script.ShowUnitInfo(41, 28)
    End Sub

    ''' <summary>
    ''' This ends row 41 at column 29: 1260 = 41 * 30 + 29 + 1.
    ''' </summary>
    Private Sub PictureBoxField1260_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1260.MouseEnter
        ' (1260 - 1) \ 30 = 41 remainder 29. The name 1260 is divisible by 30, and every such name
        ' in this file ends a row.
        script.ShowUnitInfo(41, 29)
    End Sub

    ''' <summary>
    ''' Row 42 starts here: 1261 = 42 * 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField1261_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1261.MouseEnter
        ' 1261 - 1 = 1260 is divisible by 30, so the remainder, and with it the column, is 0.
        ' Names one past a multiple of 30 start rows.
        script.ShowUnitInfo(42, 0)
    End Sub

    ''' <summary>
    ''' 1262 - 1 = 1261: quotient 42, remainder 1.
    ''' </summary>
    Private Sub PictureBoxField1262_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1262.MouseEnter
        ' In row 42 the column is the name number minus 1261, since 42 * 30 + 1 = 1261.
        script.ShowUnitInfo(42, 1)
    End Sub

    ''' <summary>
    ''' 1263 = 42 * 30 + 2 + 1.
    ''' </summary>
    Private Sub PictureBoxField1263_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1263.MouseEnter
        script.ShowUnitInfo(42, 2)
    End Sub

    ''' <summary>
    ''' 1264 decodes to row 42, column 3.
    ''' </summary>
    Private Sub PictureBoxField1264_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1264.MouseEnter
        script.ShowUnitInfo(42, 3)
    End Sub

    ''' <summary>
    ''' 1265 = 1260 + 4 + 1, with 1260 = 42 * 30.
    ''' </summary>
    Private Sub PictureBoxField1265_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1265.MouseEnter
        script.ShowUnitInfo(42, 4)
    End Sub

    ''' <summary>
    ''' 1266 - 1261 = 5.
    ''' </summary>
    Private Sub PictureBoxField1266_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1266.MouseEnter
        script.ShowUnitInfo(42, 5)
    End Sub

    ''' <summary>
    ''' 1267 - 1 = 1266: 42 remainder 6.
    ''' </summary>
    Private Sub PictureBoxField1267_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1267.MouseEnter
        script.ShowUnitInfo(42, 6)
    End Sub

    ''' <summary>
    ''' 1268 = 42 * 30 + 7 + 1.
    ''' </summary>
    Private Sub PictureBoxField1268_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1268.MouseEnter
        script.ShowUnitInfo(42, 7)
    End Sub

    ''' <summary>
    ''' 1269 decodes to column 8.
    ''' </summary>
    Private Sub PictureBoxField1269_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1269.MouseEnter
        script.ShowUnitInfo(42, 8)
    End Sub

    ''' <summary>
    ''' 1270 - 1261 = 9.
    ''' </summary>
    Private Sub PictureBoxField1270_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1270.MouseEnter
        ' Like every handler here, it ignores sender. Adding a second control to this Handles
        ' clause would make both boxes report (42, 9).
        script.ShowUnitInfo(42, 9)
    End Sub

    ''' <summary>
    ''' 1271 = 1260 + 10 + 1.
    ''' </summary>
    Private Sub PictureBoxField1271_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1271.MouseEnter
        script.ShowUnitInfo(42, 10)
    End Sub

    ''' <summary>
    ''' 1272 - 1 = 1271: 42 remainder 11.
    ''' </summary>
    Private Sub PictureBoxField1272_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1272.MouseEnter
        script.ShowUnitInfo(42, 11)
    End Sub

    ''' <summary>
    ''' 1273 = 42 * 30 + 12 + 1.
    ''' </summary>
    Private Sub PictureBoxField1273_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1273.MouseEnter
        script.ShowUnitInfo(42, 12)
    End Sub

    ''' <summary>
    ''' 1274 decodes to row 42, column 13.
    ''' </summary>
    Private Sub PictureBoxField1274_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1274.MouseEnter
        script.ShowUnitInfo(42, 13)
    End Sub

    ''' <summary>
    ''' 1275 - 1261 = 14.
    ''' </summary>
    Private Sub PictureBoxField1275_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1275.MouseEnter
        script.ShowUnitInfo(42, 14)
    End Sub

    ''' <summary>
    ''' 1276 = 1260 + 15 + 1.
    ''' </summary>
    Private Sub PictureBoxField1276_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1276.MouseEnter
        script.ShowUnitInfo(42, 15)
    End Sub

    ''' <summary>
    ''' 1277 - 1 = 1276: 42 remainder 16.
    ''' </summary>
    Private Sub PictureBoxField1277_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1277.MouseEnter
        script.ShowUnitInfo(42, 16)
    End Sub

    ''' <summary>
    ''' 1278 = 42 * 30 + 17 + 1.
    ''' </summary>
    Private Sub PictureBoxField1278_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1278.MouseEnter
        script.ShowUnitInfo(42, 17)
    End Sub

    ''' <summary>
    ''' 1279 decodes to column 18.
    ''' </summary>
    Private Sub PictureBoxField1279_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1279.MouseEnter
        script.ShowUnitInfo(42, 18)
    End Sub

    ''' <summary>
    ''' 1280 - 1261 = 19.
    ''' </summary>
    Private Sub PictureBoxField1280_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1280.MouseEnter
        script.ShowUnitInfo(42, 19)
    End Sub

    ''' <summary>
    ''' 1281 = 1260 + 20 + 1.
    ''' </summary>
    Private Sub PictureBoxField1281_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1281.MouseEnter
        script.ShowUnitInfo(42, 20)
    End Sub

    ''' <summary>
    ''' 1282 - 1 = 1281: 42 remainder 21.
    ''' </summary>
    Private Sub PictureBoxField1282_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1282.MouseEnter
        script.ShowUnitInfo(42, 21)
    End Sub

    ''' <summary>
    ''' 1283 = 42 * 30 + 22 + 1.
    ''' </summary>
    Private Sub PictureBoxField1283_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1283.MouseEnter
        script.ShowUnitInfo(42, 22)
    End Sub

    ''' <summary>
    ''' 1284 decodes to row 42, column 23.
    ''' </summary>
    Private Sub PictureBoxField1284_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1284.MouseEnter
        script.ShowUnitInfo(42, 23)
    End Sub

    ''' <summary>
    ''' 1285 - 1261 = 24.
    ''' </summary>
    Private Sub PictureBoxField1285_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1285.MouseEnter
        script.ShowUnitInfo(42, 24)
    End Sub

    ''' <summary>
    ''' 1286 = 1260 + 25 + 1.
    ''' </summary>
    Private Sub PictureBoxField1286_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1286.MouseEnter
        script.ShowUnitInfo(42, 25)
    End Sub

    ''' <summary>
    ''' 1287 - 1 = 1286: 42 remainder 26.
    ''' </summary>
    Private Sub PictureBoxField1287_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1287.MouseEnter
        script.ShowUnitInfo(42, 26)
    End Sub

    ''' <summary>
    ''' 1288 = 42 * 30 + 27 + 1.
    ''' </summary>
    Private Sub PictureBoxField1288_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1288.MouseEnter
        script.ShowUnitInfo(42, 27)
    End Sub

    ''' <summary>
    ''' 1289 decodes to column 28.
    ''' </summary>
    Private Sub PictureBoxField1289_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1289.MouseEnter
        script.ShowUnitInfo(42, 28)
    End Sub

    ''' <summary>
    ''' This ends row 42 at column 29: 1290 = 42 * 30 + 29 + 1.
    ''' </summary>
    Private Sub PictureBoxField1290_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1290.MouseEnter
        ' (1290 - 1) \ 30 = 42 remainder 29, so row 42 ends with this box.
        script.ShowUnitInfo(42, 29)
    End Sub

    ''' <summary>
    ''' Row 43 starts here: 1291 = 43 * 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField1291_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1291.MouseEnter
        ' (1291 - 1) \ 30 = 43 remainder 0, opening row 43.
        script.ShowUnitInfo(43, 0)
    End Sub

    ''' <summary>
    ''' 1292 - 1 = 1291: quotient 43, remainder 1.
    ''' </summary>
    Private Sub PictureBoxField1292_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1292.MouseEnter
        ' In row 43 the column is the name number minus 1291, since 43 * 30 + 1 = 1291.
        script.ShowUnitInfo(43, 1)
    End Sub

    ''' <summary>
    ''' 1293 = 43 * 30 + 2 + 1.
    ''' </summary>
    Private Sub PictureBoxField1293_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1293.MouseEnter
        script.ShowUnitInfo(43, 2)
    End Sub

    ''' <summary>
    ''' 1294 decodes to row 43, column 3.
    ''' </summary>
    Private Sub PictureBoxField1294_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1294.MouseEnter
        script.ShowUnitInfo(43, 3)
    End Sub

    ''' <summary>
    ''' 1295 = 1290 + 4 + 1, with 1290 = 43 * 30.
    ''' </summary>
    Private Sub PictureBoxField1295_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1295.MouseEnter
        script.ShowUnitInfo(43, 4)
    End Sub

    ''' <summary>
    ''' 1296 - 1291 = 5.
    ''' </summary>
    Private Sub PictureBoxField1296_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1296.MouseEnter
        script.ShowUnitInfo(43, 5)
    End Sub

    ''' <summary>
    ''' 1297 - 1 = 1296: 43 remainder 6.
    ''' </summary>
    Private Sub PictureBoxField1297_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1297.MouseEnter
        script.ShowUnitInfo(43, 6)
    End Sub

    ''' <summary>
    ''' 1298 = 43 * 30 + 7 + 1.
    ''' </summary>
    Private Sub PictureBoxField1298_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1298.MouseEnter
        script.ShowUnitInfo(43, 7)
    End Sub

    ''' <summary>
    ''' 1299 decodes to column 8.
    ''' </summary>
    Private Sub PictureBoxField1299_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1299.MouseEnter
        script.ShowUnitInfo(43, 8)
    End Sub

    ''' <summary>
    ''' 1300 - 1291 = 9.
    ''' </summary>
    Private Sub PictureBoxField1300_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1300.MouseEnter
        script.ShowUnitInfo(43, 9)
    End Sub

    ''' <summary>
    ''' 1301 = 1290 + 10 + 1.
    ''' </summary>
    Private Sub PictureBoxField1301_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1301.MouseEnter
        script.ShowUnitInfo(43, 10)
    End Sub

    ''' <summary>
    ''' 1302 - 1 = 1301: 43 remainder 11.
    ''' </summary>
    Private Sub PictureBoxField1302_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1302.MouseEnter
        script.ShowUnitInfo(43, 11)
    End Sub

    ''' <summary>
    ''' 1303 = 43 * 30 + 12 + 1.
    ''' </summary>
    Private Sub PictureBoxField1303_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1303.MouseEnter
        script.ShowUnitInfo(43, 12)
    End Sub

    ''' <summary>
    ''' 1304 decodes to row 43, column 13, which is 150 names and five rows after 1154.
    ''' </summary>
    Private Sub PictureBoxField1304_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1304.MouseEnter
        ' Row literals in this file run only from 38 through 45. A row outside that span here
        ' would name a square that no box in this file decodes to.
        script.ShowUnitInfo(43, 13)
    End Sub

    ''' <summary>
    ''' 1305 - 1291 = 14.
    ''' </summary>
    Private Sub PictureBoxField1305_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1305.MouseEnter
        script.ShowUnitInfo(43, 14)
    End Sub

    ''' <summary>
    ''' 1306 = 1290 + 15 + 1.
    ''' </summary>
    Private Sub PictureBoxField1306_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1306.MouseEnter
        script.ShowUnitInfo(43, 15)
    End Sub

    ''' <summary>
    ''' 1307 - 1 = 1306: 43 remainder 16.
    ''' </summary>
    Private Sub PictureBoxField1307_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1307.MouseEnter
        script.ShowUnitInfo(43, 16)
    End Sub

    ''' <summary>
    ''' 1308 = 43 * 30 + 17 + 1.
    ''' </summary>
    Private Sub PictureBoxField1308_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1308.MouseEnter
        script.ShowUnitInfo(43, 17)
    End Sub

    ''' <summary>
    ''' 1309 decodes to column 18.
    ''' </summary>
    Private Sub PictureBoxField1309_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1309.MouseEnter
        script.ShowUnitInfo(43, 18)
    End Sub

    ''' <summary>
    ''' 1310 - 1291 = 19.
    ''' </summary>
    Private Sub PictureBoxField1310_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1310.MouseEnter
        script.ShowUnitInfo(43, 19)
    End Sub

    ''' <summary>
    ''' 1311 = 1290 + 20 + 1.
    ''' </summary>
    Private Sub PictureBoxField1311_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1311.MouseEnter
        script.ShowUnitInfo(43, 20)
    End Sub

    ''' <summary>
    ''' 1312 - 1 = 1311: 43 remainder 21.
    ''' </summary>
    Private Sub PictureBoxField1312_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1312.MouseEnter
        script.ShowUnitInfo(43, 21)
    End Sub

    ''' <summary>
    ''' 1313 = 43 * 30 + 22 + 1.
    ''' </summary>
    Private Sub PictureBoxField1313_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1313.MouseEnter
        script.ShowUnitInfo(43, 22)
    End Sub

    ''' <summary>
    ''' 1314 decodes to row 43, column 23.
    ''' </summary>
    Private Sub PictureBoxField1314_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1314.MouseEnter
        script.ShowUnitInfo(43, 23)
    End Sub

    ''' <summary>
    ''' 1315 - 1291 = 24.
    ''' </summary>
    Private Sub PictureBoxField1315_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1315.MouseEnter
        script.ShowUnitInfo(43, 24)
    End Sub

    ''' <summary>
    ''' 1316 = 1290 + 25 + 1.
    ''' </summary>
    Private Sub PictureBoxField1316_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1316.MouseEnter
        script.ShowUnitInfo(43, 25)
    End Sub

    ''' <summary>
    ''' 1317 - 1 = 1316: 43 remainder 26.
    ''' </summary>
    Private Sub PictureBoxField1317_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1317.MouseEnter
        script.ShowUnitInfo(43, 26)
    End Sub

    ''' <summary>
    ''' 1318 = 43 * 30 + 27 + 1.
    ''' </summary>
    Private Sub PictureBoxField1318_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1318.MouseEnter
        script.ShowUnitInfo(43, 27)
    End Sub

    ''' <summary>
    ''' 1319 decodes to column 28.
    ''' </summary>
    Private Sub PictureBoxField1319_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1319.MouseEnter
        script.ShowUnitInfo(43, 28)
    End Sub

    ''' <summary>
    ''' This ends row 43 at column 29: 1320 = 43 * 30 + 29 + 1.
    ''' </summary>
    Private Sub PictureBoxField1320_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1320.MouseEnter
        ' (1320 - 1) \ 30 = 43 remainder 29, closing row 43.
        script.ShowUnitInfo(43, 29)
    End Sub

    ''' <summary>
    ''' Row 44 starts here: 1321 = 44 * 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField1321_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1321.MouseEnter
        ' (1321 - 1) \ 30 = 44 remainder 0, opening row 44.
        script.ShowUnitInfo(44, 0)
    End Sub

    ''' <summary>
    ''' 1322 - 1 = 1321: quotient 44, remainder 1.
    ''' </summary>
    Private Sub PictureBoxField1322_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1322.MouseEnter
        ' In row 44 the column is the name number minus 1321, since 44 * 30 + 1 = 1321.
        script.ShowUnitInfo(44, 1)
    End Sub

    ''' <summary>
    ''' 1323 = 44 * 30 + 2 + 1.
    ''' </summary>
    Private Sub PictureBoxField1323_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1323.MouseEnter
        script.ShowUnitInfo(44, 2)
    End Sub

    ''' <summary>
    ''' 1324 decodes to row 44, column 3.
    ''' </summary>
    Private Sub PictureBoxField1324_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1324.MouseEnter
        script.ShowUnitInfo(44, 3)
    End Sub

    ''' <summary>
    ''' 1325 = 1320 + 4 + 1, with 1320 = 44 * 30.
    ''' </summary>
    Private Sub PictureBoxField1325_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1325.MouseEnter
        script.ShowUnitInfo(44, 4)
    End Sub

    ''' <summary>
    ''' 1326 - 1321 = 5.
    ''' </summary>
    Private Sub PictureBoxField1326_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1326.MouseEnter
        script.ShowUnitInfo(44, 5)
    End Sub

    ''' <summary>
    ''' 1327 - 1 = 1326: 44 remainder 6.
    ''' </summary>
    Private Sub PictureBoxField1327_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1327.MouseEnter
        script.ShowUnitInfo(44, 6)
    End Sub

    ''' <summary>
    ''' 1328 = 44 * 30 + 7 + 1.
    ''' </summary>
    Private Sub PictureBoxField1328_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1328.MouseEnter
        script.ShowUnitInfo(44, 7)
    End Sub

    ''' <summary>
    ''' 1329 decodes to column 8.
    ''' </summary>
    Private Sub PictureBoxField1329_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1329.MouseEnter
        script.ShowUnitInfo(44, 8)
    End Sub

    ''' <summary>
    ''' 1330 - 1321 = 9.
    ''' </summary>
    Private Sub PictureBoxField1330_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1330.MouseEnter
        script.ShowUnitInfo(44, 9)
    End Sub

    ''' <summary>
    ''' 1331 = 1320 + 10 + 1.
    ''' </summary>
    Private Sub PictureBoxField1331_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1331.MouseEnter
        script.ShowUnitInfo(44, 10)
    End Sub

    ''' <summary>
    ''' 1332 - 1 = 1331: 44 remainder 11.
    ''' </summary>
    Private Sub PictureBoxField1332_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1332.MouseEnter
        script.ShowUnitInfo(44, 11)
    End Sub

    ''' <summary>
    ''' 1333 = 44 * 30 + 12 + 1.
    ''' </summary>
    Private Sub PictureBoxField1333_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1333.MouseEnter
        script.ShowUnitInfo(44, 12)
    End Sub

    ''' <summary>
    ''' 1334 decodes to row 44, column 13.
    ''' </summary>
    Private Sub PictureBoxField1334_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1334.MouseEnter
        ' Each time the pointer re-enters this box the same call runs again with (44, 13). The
        ' handler keeps no record of earlier entries.
        script.ShowUnitInfo(44, 13)
    End Sub

    ''' <summary>
    ''' 1335 - 1321 = 14.
    ''' </summary>
    Private Sub PictureBoxField1335_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1335.MouseEnter
        script.ShowUnitInfo(44, 14)
    End Sub

    ''' <summary>
    ''' 1336 = 1320 + 15 + 1.
    ''' </summary>
    Private Sub PictureBoxField1336_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1336.MouseEnter
        script.ShowUnitInfo(44, 15)
    End Sub

    ''' <summary>
    ''' 1337 - 1 = 1336: 44 remainder 16.
    ''' </summary>
    Private Sub PictureBoxField1337_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1337.MouseEnter
        script.ShowUnitInfo(44, 16)
    End Sub

    ''' <summary>
    ''' 1338 = 44 * 30 + 17 + 1.
    ''' </summary>
    Private Sub PictureBoxField1338_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1338.MouseEnter
        script.ShowUnitInfo(44, 17)
    End Sub

    ''' <summary>
    ''' 1339 decodes to column 18.
    ''' </summary>
    Private Sub PictureBoxField1339_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1339.MouseEnter
        script.ShowUnitInfo(44, 18)
    End Sub

    ''' <summary>
    ''' 1340 - 1321 = 19.
    ''' </summary>
    Private Sub PictureBoxField1340_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1340.MouseEnter
        script.ShowUnitInfo(44, 19)
    End Sub

    ''' <summary>
    ''' 1341 = 1320 + 20 + 1.
    ''' </summary>
    Private Sub PictureBoxField1341_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1341.MouseEnter
        script.ShowUnitInfo(44, 20)
    End Sub

    ''' <summary>
    ''' 1342 - 1 = 1341: 44 remainder 21.
    ''' </summary>
    Private Sub PictureBoxField1342_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1342.MouseEnter
        script.ShowUnitInfo(44, 21)
    End Sub

    ''' <summary>
    ''' 1343 = 44 * 30 + 22 + 1.
    ''' </summary>
    Private Sub PictureBoxField1343_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1343.MouseEnter
        script.ShowUnitInfo(44, 22)
    End Sub

    ''' <summary>
    ''' 1344 decodes to row 44, column 23.
    ''' </summary>
    Private Sub PictureBoxField1344_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1344.MouseEnter
        script.ShowUnitInfo(44, 23)
    End Sub

    ''' <summary>
    ''' 1345 - 1321 = 24.
    ''' </summary>
    Private Sub PictureBoxField1345_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1345.MouseEnter
        script.ShowUnitInfo(44, 24)
    End Sub

    ''' <summary>
    ''' 1346 = 1320 + 25 + 1.
    ''' </summary>
    Private Sub PictureBoxField1346_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1346.MouseEnter
        script.ShowUnitInfo(44, 25)
    End Sub

    ''' <summary>
    ''' 1347 - 1 = 1346: 44 remainder 26.
    ''' </summary>
    Private Sub PictureBoxField1347_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1347.MouseEnter
        script.ShowUnitInfo(44, 26)
    End Sub

    ''' <summary>
    ''' 1348 = 44 * 30 + 27 + 1.
    ''' </summary>
    Private Sub PictureBoxField1348_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1348.MouseEnter
        script.ShowUnitInfo(44, 27)
    End Sub

    ''' <summary>
    ''' 1349 decodes to column 28.
    ''' </summary>
    Private Sub PictureBoxField1349_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1349.MouseEnter
        script.ShowUnitInfo(44, 28)
    End Sub

    ''' <summary>
    ''' This ends row 44 at column 29: 1350 = 44 * 30 + 29 + 1.
    ''' </summary>
    Private Sub PictureBoxField1350_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1350.MouseEnter
        ' (1350 - 1) \ 30 = 44 remainder 29, closing row 44.
        script.ShowUnitInfo(44, 29)
    End Sub

    ''' <summary>
    ''' Row 45 starts here: 1351 = 45 * 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField1351_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1351.MouseEnter
        ' (1351 - 1) \ 30 = 45 remainder 0, opening row 45.
        script.ShowUnitInfo(45, 0)
    End Sub

    ''' <summary>
    ''' 1352 - 1 = 1351: quotient 45, remainder 1.
    ''' </summary>
    Private Sub PictureBoxField1352_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1352.MouseEnter
        ' In row 45 the column is the name number minus 1351, since 45 * 30 + 1 = 1351.
        script.ShowUnitInfo(45, 1)
    End Sub

    ''' <summary>
    ''' 1353 = 45 * 30 + 2 + 1.
    ''' </summary>
    Private Sub PictureBoxField1353_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1353.MouseEnter
        script.ShowUnitInfo(45, 2)
    End Sub

    ''' <summary>
    ''' 1354 decodes to row 45, column 3.
    ''' </summary>
    Private Sub PictureBoxField1354_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1354.MouseEnter
        script.ShowUnitInfo(45, 3)
    End Sub

    ''' <summary>
    ''' 1355 = 1350 + 4 + 1, with 1350 = 45 * 30.
    ''' </summary>
    Private Sub PictureBoxField1355_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1355.MouseEnter
        script.ShowUnitInfo(45, 4)
    End Sub

    ''' <summary>
    ''' 1356 - 1351 = 5.
    ''' </summary>
    Private Sub PictureBoxField1356_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1356.MouseEnter
        script.ShowUnitInfo(45, 5)
    End Sub

    ''' <summary>
    ''' 1357 - 1 = 1356: 45 remainder 6.
    ''' </summary>
    Private Sub PictureBoxField1357_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1357.MouseEnter
        script.ShowUnitInfo(45, 6)
    End Sub

    ''' <summary>
    ''' 1358 = 45 * 30 + 7 + 1.
    ''' </summary>
    Private Sub PictureBoxField1358_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1358.MouseEnter
        script.ShowUnitInfo(45, 7)
    End Sub

    ''' <summary>
    ''' 1359 decodes to column 8.
    ''' </summary>
    Private Sub PictureBoxField1359_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1359.MouseEnter
        script.ShowUnitInfo(45, 8)
    End Sub

    ''' <summary>
    ''' 1360 - 1351 = 9.
    ''' </summary>
    Private Sub PictureBoxField1360_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1360.MouseEnter
        script.ShowUnitInfo(45, 9)
    End Sub

    ''' <summary>
    ''' 1361 = 1350 + 10 + 1.
    ''' </summary>
    Private Sub PictureBoxField1361_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1361.MouseEnter
        script.ShowUnitInfo(45, 10)
    End Sub

    ''' <summary>
    ''' 1362 - 1 = 1361: 45 remainder 11.
    ''' </summary>
    Private Sub PictureBoxField1362_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1362.MouseEnter
        script.ShowUnitInfo(45, 11)
    End Sub

    ''' <summary>
    ''' 1363 = 45 * 30 + 12 + 1.
    ''' </summary>
    Private Sub PictureBoxField1363_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1363.MouseEnter
        script.ShowUnitInfo(45, 12)
    End Sub

    ''' <summary>
    ''' 1364 decodes to row 45, column 13, which is 210 names and seven rows after 1154.
    ''' </summary>
    Private Sub PictureBoxField1364_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1364.MouseEnter
        script.ShowUnitInfo(45, 13)
    End Sub

    ''' <summary>
    ''' 1365 - 1351 = 14.
    ''' </summary>
    Private Sub PictureBoxField1365_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1365.MouseEnter
        script.ShowUnitInfo(45, 14)
    End Sub

    ''' <summary>
    ''' 1366 = 1350 + 15 + 1.
    ''' </summary>
    Private Sub PictureBoxField1366_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1366.MouseEnter
        script.ShowUnitInfo(45, 15)
    End Sub

    ''' <summary>
    ''' 1367 - 1 = 1366: 45 remainder 16.
    ''' </summary>
    Private Sub PictureBoxField1367_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1367.MouseEnter
        script.ShowUnitInfo(45, 16)
    End Sub

    ''' <summary>
    ''' 1368 = 45 * 30 + 17 + 1.
    ''' </summary>
    Private Sub PictureBoxField1368_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1368.MouseEnter
        script.ShowUnitInfo(45, 17)
    End Sub

    ''' <summary>
    ''' 1369 = 45 * 30 + 18 + 1, which gives row 45, column 18.
    ''' </summary>
    Private Sub PictureBoxField1369_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1369.MouseEnter
        ' This pair has the highest row in this file and the highest column within that row. 1369
        ' - 1351 = 18 confirms the column literal.
        script.ShowUnitInfo(45, 18)
    End Sub

End Class
