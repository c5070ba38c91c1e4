Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler passes the fixed, zero-based cell of one PictureBoxField control to
    ''' script.Action, row first and column second. PictureBoxFieldN maps to row (N - 1) \ 30 and
    ''' column (N - 1) Mod 30. For example, field 1 gives (0, 0), field 31 gives (1, 0), and field
    ''' 270 gives (8, 29). Rows therefore range from 0 to 8 and columns from 0 to 29. The pairs are
    ''' written as literals rather than computed, so changing the row width or the field numbering
    ''' means rewriting every call by this formula. A Handles clause only compiles against a
    ''' WithEvents field of this class, so renaming a PictureBox without renaming its Handles clause
    ''' breaks the build.
    ''' </summary>
    Private Sub PictureBoxField1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField1.Click

        ' The order is row, then column. Swapping the two would pass columns of up to 29 where
        ' rows stop at 8.
        script.Action(0, 0)

    End Sub

    ''' <summary>
    ''' The cell comes from the literal pair, not from sender. Wiring another control's Click to
    ''' this handler would therefore report cell (0, 1) for that control too.
    ''' </summary>
    Private Sub PictureBoxField2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField2.Click

        ' Field 2 gives (2 - 1) \ 30 = 0 and (2 - 1) Mod 30 = 1.
        script.Action(0, 1)

    End Sub

    Private Sub PictureBoxField3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField3.Click

        ' Field 3 gives 2 \ 30 = 0 and 2 Mod 30 = 2. In row 0 the column is one less than the
        ' field number, because subtracting the 1 is all the formula does while N - 1 stays below
        ' 30.
        script.Action(0, 2)

    End Sub

    Private Sub PictureBoxField4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField4.Click

        script.Action(0, 3)

    End Sub

    Private Sub PictureBoxField5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField5.Click

        ' Field 5 gives (0, 4). The reverse formula, field = 30 × row + column + 1, gives 30 × 0 +
        ' 4 + 1 = 5, which is the quickest way to find the control behind a given cell.
        script.Action(0, 4)

    End Sub

    Private Sub PictureBoxField6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField6.Click

        script.Action(0, 5)

    End Sub

    Private Sub PictureBoxField7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField7.Click

        script.Action(0, 6)

    End Sub

    ''' <summary>
    ''' When the designer wiring is intact, sender here is PictureBoxField8 itself, but the cell is
    ''' already fixed by the literals below, so no cast of sender is needed.
    ''' </summary>
    Private Sub PictureBoxField8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField8.Click

        script.Action(0, 7)

    End Sub

    Private Sub PictureBoxField9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField9.Click

        script.Action(0, 8)

    End Sub

    Private Sub PictureBoxField10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField10.Click

        ' Field 10 gives 9 \ 30 = 0 and 9 Mod 30 = 9. Numbering starts at 1 and columns at 0, so
        ' the first two-digit column, 10, belongs to field 11 rather than field 10.
        script.Action(0, 9)

    End Sub

    Private Sub PictureBoxField11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField11.Click

        script.Action(0, 10)

    End Sub

    Private Sub PictureBoxField12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField12.Click

        script.Action(0, 11)

    End Sub

    Private Sub PictureBoxField13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField13.Click

        ' Field 13 gives 12 \ 30 = 0 and 12 Mod 30 = 12. The same column one row down belongs to
        ' field 43, thirty numbers later.
        script.Action(0, 12)

    End Sub

    Private Sub PictureBoxField14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField14.Click

        script.Action(0, 13)

    End Sub

    ''' <summary>
    ''' Neither sender nor e is read, so a click anywhere inside this picture maps to the same
    ''' single cell.
    ''' </summary>
    Private Sub PictureBoxField15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField15.Click

        script.Action(0, 14)

    End Sub

    Private Sub PictureBoxField16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField16.Click

        script.Action(0, 15)

    End Sub

    Private Sub PictureBoxField17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField17.Click

        ' Field 17 gives 16 \ 30 = 0 and 16 Mod 30 = 16.
        script.Action(0, 16)

    End Sub

    Private Sub PictureBoxField18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField18.Click

        script.Action(0, 17)

    End Sub

    Private Sub PictureBoxField19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField19.Click

        script.Action(0, 18)

    End Sub

    Private Sub PictureBoxField20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField20.Click

        ' Field 20 gives 19 \ 30 = 0 and 19 Mod 30 = 19. No rounding is involved, because \
        ' truncates and every operand here is positive.
        script.Action(0, 19)

    End Sub

    Private Sub PictureBoxField21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField21.Click

        script.Action(0, 20)

    End Sub

    Private Sub PictureBoxField22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField22.Click

        ' Field 22 maps to (0, 21). The reverse check gives 30 × 0 + 21 + 1 = 22.
        script.Action(0, 21)

    End Sub

    Private Sub PictureBoxField23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField23.Click

        script.Action(0, 22)

    End Sub

    Private Sub PictureBoxField24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField24.Click

        script.Action(0, 23)

    End Sub

    Private Sub PictureBoxField25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField25.Click

        ' Field 25 gives (0, 24). The same column holds field 55 at (1, 24) and field 265 at (8,
        ' 24).
        script.Action(0, 24)

    End Sub

    Private Sub PictureBoxField26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField26.Click

        script.Action(0, 25)

    End Sub

    Private Sub PictureBoxField27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField27.Click

        ' Field 27 gives 26 \ 30 = 0 and 26 Mod 30 = 26.
        script.Action(0, 26)

    End Sub

    Private Sub PictureBoxField28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField28.Click

        script.Action(0, 27)

    End Sub

    Private Sub PictureBoxField29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField29.Click

        ' Field 29 gives (0, 28), the next-to-last column. Only field 30 reaches column 29 in this
        ' row.
        script.Action(0, 28)

    End Sub

    ''' <summary>
    ''' Field 30 is the last cell of row 0: (30 - 1) \ 30 = 0 and (30 - 1) Mod 30 = 29. The next
    ''' field wraps to column 0 of row 1.
    ''' </summary>
    Private Sub PictureBoxField30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField30.Click

        ' If this pair were ever computed, \ has to be used and not /. For field 30, 29 / 30 is a
        ' Double near 0.97, and converting it to Integer rounds to 1, which would move the field
        ' into row 1.
        script.Action(0, 29)

    End Sub

    ''' <summary>
    ''' Row 1 starts here. Field 31 gives (31 - 1) \ 30 = 1 and (31 - 1) Mod 30 = 0. Each row spans
    ''' thirty consecutive field numbers.
    ''' </summary>
    Private Sub PictureBoxField31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField31.Click

        ' Field 31 is thirty numbers after field 1, and both pass column 0. Throughout these
        ' handlers, adding 30 to a field number moves one row down in the same column, as long as
        ' the result stays within 270.
        script.Action(1, 0)

    End Sub

    Private Sub PictureBoxField32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField32.Click

        ' Field 32 gives 31 \ 30 = 1 and 31 Mod 30 = 1. After field 1, this is the next cell where
        ' row and column are equal.
        script.Action(1, 1)

    End Sub

    Private Sub PictureBoxField33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField33.Click

        script.Action(1, 2)

    End Sub

    Private Sub PictureBoxField34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField34.Click

        ' Field 34 gives 33 \ 30 = 1 and 33 Mod 30 = 3. Within row 1 the column is the field
        ' number minus 31.
        script.Action(1, 3)

    End Sub

    Private Sub PictureBoxField35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField35.Click

        script.Action(1, 4)

    End Sub

    Private Sub PictureBoxField36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField36.Click

        script.Action(1, 5)

    End Sub

    Private Sub PictureBoxField37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField37.Click

        script.Action(1, 6)

    End Sub

    Private Sub PictureBoxField38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField38.Click

        ' Field 38 gives (1, 7). The reverse check gives 30 × 1 + 7 + 1 = 38.
        script.Action(1, 7)

    End Sub

    Private Sub PictureBoxField39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField39.Click

        script.Action(1, 8)

    End Sub

    Private Sub PictureBoxField40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField40.Click

        ' Field 40 gives 39 \ 30 = 1 and 39 Mod 30 = 9. A round field number does not land on a
        ' round column, because the numbering is one ahead of the zero-based index.
        script.Action(1, 9)

    End Sub

    Private Sub PictureBoxField41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField41.Click

        script.Action(1, 10)

    End Sub

    Private Sub PictureBoxField42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField42.Click

        script.Action(1, 11)

    End Sub

    Private Sub PictureBoxField43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField43.Click

        ' Field 43 gives (1, 12), one row below field 13's (0, 12).
        script.Action(1, 12)

    End Sub

    Private Sub PictureBoxField44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField44.Click

        script.Action(1, 13)

    End Sub

    Private Sub PictureBoxField45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField45.Click

        ' Field 45 gives 44 \ 30 = 1 and 44 Mod 30 = 14. Columns 14 and 15 straddle the midpoint
        ' of the range 0 to 29.
        script.Action(1, 14)

    End Sub

    Private Sub PictureBoxField46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField46.Click

        script.Action(1, 15)

    End Sub

    Private Sub PictureBoxField47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField47.Click

        script.Action(1, 16)

    End Sub

    Private Sub PictureBoxField48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField48.Click

        ' Field 48 gives 47 \ 30 = 1 and 47 Mod 30 = 17.
        script.Action(1, 17)

    End Sub

    Private Sub PictureBoxField49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField49.Click

        script.Action(1, 18)

    End Sub

    Private Sub PictureBoxField50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField50.Click

        ' Field 50 gives 49 \ 30 = 1 and 49 Mod 30 = 19.
        script.Action(1, 19)

    End Sub

    Private Sub PictureBoxField51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField51.Click

        script.Action(1, 20)

    End Sub

    Private Sub PictureBoxField52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField52.Click

        script.Action(1, 21)

    End Sub

    Private Sub PictureBoxField53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField53.Click

        ' Field 53 gives 52 \ 30 = 1 and 52 Mod 30 = 22.
        script.Action(1, 22)

    End Sub

    Private Sub PictureBoxField54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField54.Click

        script.Action(1, 23)

    End Sub

    Private Sub PictureBoxField55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField55.Click

        ' Field 55 gives (1, 24), one row below field 25.
        script.Action(1, 24)

    End Sub

    Private Sub PictureBoxField56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField56.Click

        script.Action(1, 25)

    End Sub

    Private Sub PictureBoxField57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField57.Click

        script.Action(1, 26)

    End Sub

    Private Sub PictureBoxField58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField58.Click

        ' Field 58 gives 57 \ 30 = 1 and 57 Mod 30 = 27.
        script.Action(1, 27)

    End Sub

    Private Sub PictureBoxField59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField59.Click

        ' Field 59 gives (1, 28). The Mod result reaches 29 only at the following field.
        script.Action(1, 28)

    End Sub

    ''' <summary>
    ''' Field 60 closes row 1: 59 \ 30 = 1 and 59 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField60.Click

        ' Field 60 is a multiple of 30 yet stays in row 1, because the formula divides N - 1 and
        ' not N. Dividing 60 itself would give 60 \ 30 = 2, which is wrong here.
        script.Action(1, 29)

    End Sub

    ''' <summary>
    ''' Row 2 starts at field 61: 60 \ 30 = 2 and 60 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField61.Click

        ' Field 61 opens row 2 at (2, 0). The reverse check gives 30 × 2 + 0 + 1 = 61.
        script.Action(2, 0)

    End Sub

    Private Sub PictureBoxField62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField62.Click

        script.Action(2, 1)

    End Sub

    Private Sub PictureBoxField63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField63.Click

        ' Field 63 gives 62 \ 30 = 2 and 62 Mod 30 = 2, the cell of row 2 where row and column are
        ' equal.
        script.Action(2, 2)

    End Sub

    Private Sub PictureBoxField64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField64.Click

        script.Action(2, 3)

    End Sub

    Private Sub PictureBoxField65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField65.Click

        ' Field 65 gives 64 \ 30 = 2 and 64 Mod 30 = 4.
        script.Action(2, 4)

    End Sub

    Private Sub PictureBoxField66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField66.Click

        script.Action(2, 5)

    End Sub

    Private Sub PictureBoxField67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField67.Click

        script.Action(2, 6)

    End Sub

    Private Sub PictureBoxField68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField68.Click

        ' Field 68 gives (2, 7), two rows below field 8's (0, 7).
        script.Action(2, 7)

    End Sub

    Private Sub PictureBoxField69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField69.Click

        script.Action(2, 8)

    End Sub

    Private Sub PictureBoxField70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField70.Click

        ' Field 70 gives 69 \ 30 = 2 and 69 Mod 30 = 9.
        script.Action(2, 9)

    End Sub

    Private Sub PictureBoxField71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField71.Click

        script.Action(2, 10)

    End Sub

    Private Sub PictureBoxField72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField72.Click

        script.Action(2, 11)

    End Sub

    Private Sub PictureBoxField73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField73.Click

        ' Field 73 gives 72 \ 30 = 2 and 72 Mod 30 = 12.
        script.Action(2, 12)

    End Sub

    Private Sub PictureBoxField74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField74.Click

        script.Action(2, 13)

    End Sub

    Private Sub PictureBoxField75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField75.Click

        ' Field 75 gives (2, 14). In row 2 the column is the field number minus 61.
        script.Action(2, 14)

    End Sub

    Private Sub PictureBoxField76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField76.Click

        script.Action(2, 15)

    End Sub

    Private Sub PictureBoxField77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField77.Click

        script.Action(2, 16)

    End Sub

    Private Sub PictureBoxField78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField78.Click

        ' Field 78 gives 77 \ 30 = 2 and 77 Mod 30 = 17.
        script.Action(2, 17)

    End Sub

    Private Sub PictureBoxField79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField79.Click

        script.Action(2, 18)

    End Sub

    Private Sub PictureBoxField80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField80.Click

        ' Field 80 gives 79 \ 30 = 2 and 79 Mod 30 = 19. The sixty fields before row 2 fill rows 0
        ' and 1.
        script.Action(2, 19)

    End Sub

    Private Sub PictureBoxField81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField81.Click

        script.Action(2, 20)

    End Sub

    Private Sub PictureBoxField82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField82.Click

        script.Action(2, 21)

    End Sub

    Private Sub PictureBoxField83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField83.Click

        ' Field 83 gives 82 \ 30 = 2 and 82 Mod 30 = 22.
        script.Action(2, 22)

    End Sub

    Private Sub PictureBoxField84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField84.Click

        script.Action(2, 23)

    End Sub

    Private Sub PictureBoxField85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField85.Click

        script.Action(2, 24)

    End Sub

    Private Sub PictureBoxField86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField86.Click

        ' Field 86 gives 85 \ 30 = 2 and 85 Mod 30 = 25.
        script.Action(2, 25)

    End Sub

    Private Sub PictureBoxField87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField87.Click

        script.Action(2, 26)

    End Sub

    Private Sub PictureBoxField88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField88.Click

        script.Action(2, 27)

    End Sub

    Private Sub PictureBoxField89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField89.Click

        ' Field 89 gives (2, 28). The reverse check gives 60 + 28 + 1 = 89.
        script.Action(2, 28)

    End Sub

    ''' <summary>
    ''' Field 90 closes row 2: 89 \ 30 = 2 and 89 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField90.Click

        ' Fields 90 and 91 have consecutive numbers, yet (2, 29) and (3, 0) lie at opposite ends
        ' of the grid's width. Neighbouring field numbers are therefore not neighbouring cells
        ' across a row end.
        script.Action(2, 29)

    End Sub

    ''' <summary>
    ''' Row 3 starts at field 91: 90 \ 30 = 3 and 90 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField91.Click

        ' Field 91 gives (3, 0). The reverse check gives 30 × 3 + 0 + 1 = 91.
        script.Action(3, 0)

    End Sub

    Private Sub PictureBoxField92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField92.Click

        script.Action(3, 1)

    End Sub

    Private Sub PictureBoxField93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField93.Click

        ' Field 93 gives 92 \ 30 = 3 and 92 Mod 30 = 2.
        script.Action(3, 2)

    End Sub

    Private Sub PictureBoxField94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField94.Click

        ' Field 94 gives 93 \ 30 = 3 and 93 Mod 30 = 3. Cells with equal row and column have field
        ' number 31 × row + 1, and 31 × 3 + 1 = 94.
        script.Action(3, 3)

    End Sub

    Private Sub PictureBoxField95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField95.Click

        script.Action(3, 4)

    End Sub

    Private Sub PictureBoxField96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField96.Click

        script.Action(3, 5)

    End Sub

    Private Sub PictureBoxField97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField97.Click

        ' Field 97 gives (3, 6). The reverse check gives 90 + 6 + 1 = 97.
        script.Action(3, 6)

    End Sub

    Private Sub PictureBoxField98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField98.Click

        script.Action(3, 7)

    End Sub

    Private Sub PictureBoxField99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField99.Click

        script.Action(3, 8)

    End Sub

    Private Sub PictureBoxField100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField100.Click

        ' Field 100 gives 99 \ 30 = 3 and 99 Mod 30 = 9, so the first three-digit field is still
        ' in row 3.
        script.Action(3, 9)

    End Sub

    Private Sub PictureBoxField101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField101.Click

        script.Action(3, 10)

    End Sub

    Private Sub PictureBoxField102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField102.Click

        script.Action(3, 11)

    End Sub

    Private Sub PictureBoxField103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField103.Click

        ' Field 103 gives 102 \ 30 = 3 and 102 Mod 30 = 12.
        script.Action(3, 12)

    End Sub

    Private Sub PictureBoxField104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField104.Click

        script.Action(3, 13)

    End Sub

    Private Sub PictureBoxField105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField105.Click

        script.Action(3, 14)

    End Sub

    Private Sub PictureBoxField106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField106.Click

        ' Field 106 gives (3, 15), just right of the midpoint of columns 0 to 29.
        script.Action(3, 15)

    End Sub

    Private Sub PictureBoxField107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField107.Click

        script.Action(3, 16)

    End Sub

    Private Sub PictureBoxField108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField108.Click

        script.Action(3, 17)

    End Sub

    Private Sub PictureBoxField109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField109.Click

        ' Field 109 gives 108 \ 30 = 3 and 108 Mod 30 = 18.
        script.Action(3, 18)

    End Sub

    Private Sub PictureBoxField110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField110.Click

        script.Action(3, 19)

    End Sub

    Private Sub PictureBoxField111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField111.Click

        script.Action(3, 20)

    End Sub

    Private Sub PictureBoxField112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField112.Click

        ' Field 112 gives 111 \ 30 = 3 and 111 Mod 30 = 21.
        script.Action(3, 21)

    End Sub

    Private Sub PictureBoxField113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField113.Click

        script.Action(3, 22)

    End Sub

    Private Sub PictureBoxField114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField114.Click

        script.Action(3, 23)

    End Sub

    Private Sub PictureBoxField115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField115.Click

        ' Field 115 gives (3, 24). In row 3 the column is the field number minus 91.
        script.Action(3, 24)

    End Sub

    Private Sub PictureBoxField116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField116.Click

        script.Action(3, 25)

    End Sub

    Private Sub PictureBoxField117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField117.Click

        script.Action(3, 26)

    End Sub

    Private Sub PictureBoxField118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField118.Click

        ' Field 118 gives 117 \ 30 = 3 and 117 Mod 30 = 27.
        script.Action(3, 27)

    End Sub

    Private Sub PictureBoxField119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField119.Click

        script.Action(3, 28)

    End Sub

    ''' <summary>
    ''' Field 120 closes row 3: 119 \ 30 = 3 and 119 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField120.Click

        ' Field 120 gives (3, 29). Since 120 is four rows of thirty, it ends row 3 rather than
        ' opening row 4.
        script.Action(3, 29)

    End Sub

    ''' <summary>
    ''' Row 4, the middle row of the nine, starts at field 121: 120 \ 30 = 4 and 120 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField121.Click

        ' Field 121 gives (4, 0). The reverse check gives 120 + 0 + 1 = 121, and fields 121 to 150
        ' are the thirty cells of row 4.
        script.Action(4, 0)

    End Sub

    Private Sub PictureBoxField122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField122.Click

        script.Action(4, 1)

    End Sub

    Private Sub PictureBoxField123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField123.Click

        ' Field 123 gives 122 \ 30 = 4 and 122 Mod 30 = 2.
        script.Action(4, 2)

    End Sub

    Private Sub PictureBoxField124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField124.Click

        script.Action(4, 3)

    End Sub

    ''' <summary>
    ''' Field 125 gives 124 \ 30 = 4 and 124 Mod 30 = 4, so row and column are equal here.
    ''' </summary>
    Private Sub PictureBoxField125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField125.Click

        ' The check 31 × 4 + 1 = 125 places this cell in the equal-row-and-column series 1, 32,
        ' 63, 94, 125, 156, 187, 218, 249.
        script.Action(4, 4)

    End Sub

    Private Sub PictureBoxField126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField126.Click

        script.Action(4, 5)

    End Sub

    Private Sub PictureBoxField127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField127.Click

        ' Field 127 gives 126 \ 30 = 4 and 126 Mod 30 = 6.
        script.Action(4, 6)

    End Sub

    Private Sub PictureBoxField128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField128.Click

        script.Action(4, 7)

    End Sub

    Private Sub PictureBoxField129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField129.Click

        script.Action(4, 8)

    End Sub

    Private Sub PictureBoxField130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField130.Click

        ' Field 130 gives 129 \ 30 = 4 and 129 Mod 30 = 9.
        script.Action(4, 9)

    End Sub

    Private Sub PictureBoxField131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField131.Click

        script.Action(4, 10)

    End Sub

    Private Sub PictureBoxField132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField132.Click

        script.Action(4, 11)

    End Sub

    Private Sub PictureBoxField133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField133.Click

        ' Field 133 gives (4, 12). The reverse check gives 120 + 12 + 1 = 133.
        script.Action(4, 12)

    End Sub

    Private Sub PictureBoxField134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField134.Click

        script.Action(4, 13)

    End Sub

    Private Sub PictureBoxField135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField135.Click

        ' Field 135 is half of 270. Here 134 \ 30 = 4 and 134 Mod 30 = 14, so this cell and field
        ' 136 at (4, 15) are the two cells nearest the grid's centre.
        script.Action(4, 14)

    End Sub

    Private Sub PictureBoxField136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField136.Click

        script.Action(4, 15)

    End Sub

    Private Sub PictureBoxField137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField137.Click

        script.Action(4, 16)

    End Sub

    Private Sub PictureBoxField138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField138.Click

        ' Field 138 gives 137 \ 30 = 4 and 137 Mod 30 = 17.
        script.Action(4, 17)

    End Sub

    Private Sub PictureBoxField139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField139.Click

        script.Action(4, 18)

    End Sub

    Private Sub PictureBoxField140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField140.Click

        script.Action(4, 19)

    End Sub

    Private Sub PictureBoxField141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField141.Click

        ' Field 141 gives 140 \ 30 = 4 and 140 Mod 30 = 20.
        script.Action(4, 20)

    End Sub

    Private Sub PictureBoxField142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField142.Click

        script.Action(4, 21)

    End Sub

    Private Sub PictureBoxField143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField143.Click

        script.Action(4, 22)

    End Sub

    Private Sub PictureBoxField144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField144.Click

        ' Field 144 gives (4, 23). In row 4 the column is the field number minus 121.
        script.Action(4, 23)

    End Sub

    Private Sub PictureBoxField145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField145.Click

        script.Action(4, 24)

    End Sub

    Private Sub PictureBoxField146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField146.Click

        script.Action(4, 25)

    End Sub

    Private Sub PictureBoxField147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField147.Click

        ' Field 147 gives 146 \ 30 = 4 and 146 Mod 30 = 26.
        script.Action(4, 26)

    End Sub

    Private Sub PictureBoxField148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField148.Click

        script.Action(4, 27)

    End Sub

    Private Sub PictureBoxField149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField149.Click

        ' Field 149 gives (4, 28). The reverse check gives 120 + 28 + 1 = 149.
        script.Action(4, 28)

    End Sub

    ''' <summary>
    ''' Field 150 closes row 4: 149 \ 30 = 4 and 149 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField150.Click

        ' Fields 1 to 150 cover rows 0 to 4, five of the nine rows, and the remaining 120 fields
        ' cover rows 5 to 8.
        script.Action(4, 29)

    End Sub

    ''' <summary>
    ''' Row 5 starts at field 151: 150 \ 30 = 5 and 150 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField151.Click

        ' Field 151 gives (5, 0). The reverse check gives 150 + 0 + 1 = 151.
        script.Action(5, 0)

    End Sub

    Private Sub PictureBoxField152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField152.Click

        script.Action(5, 1)

    End Sub

    Private Sub PictureBoxField153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField153.Click

        ' Field 153 gives 152 \ 30 = 5 and 152 Mod 30 = 2.
        script.Action(5, 2)

    End Sub

    Private Sub PictureBoxField154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField154.Click

        script.Action(5, 3)

    End Sub

    Private Sub PictureBoxField155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField155.Click

        script.Action(5, 4)

    End Sub

    Private Sub PictureBoxField156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField156.Click

        ' Field 156 gives 155 \ 30 = 5 and 155 Mod 30 = 5, matching 31 × 5 + 1 = 156 for the row 5
        ' cell where row and column are equal.
        script.Action(5, 5)

    End Sub

    Private Sub PictureBoxField157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField157.Click

        script.Action(5, 6)

    End Sub

    Private Sub PictureBoxField158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField158.Click

        ' Field 158 gives (5, 7). The reverse check gives 150 + 7 + 1 = 158.
        script.Action(5, 7)

    End Sub

    Private Sub PictureBoxField159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField159.Click

        script.Action(5, 8)

    End Sub

    ''' <summary>
    ''' Private access is enough here, because the Handles clause connects the Click event from
    ''' inside the class and the handler needs no wider access.
    ''' </summary>
    Private Sub PictureBoxField160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField160.Click

        script.Action(5, 9)

    End Sub

    Private Sub PictureBoxField161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField161.Click

        ' Field 161 gives 160 \ 30 = 5 and 160 Mod 30 = 10.
        script.Action(5, 10)

    End Sub

    Private Sub PictureBoxField162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField162.Click

        script.Action(5, 11)

    End Sub

    Private Sub PictureBoxField163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField163.Click

        script.Action(5, 12)

    End Sub

    Private Sub PictureBoxField164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField164.Click

        ' Field 164 gives (5, 13). In row 5 the column is the field number minus 151.
        script.Action(5, 13)

    End Sub

    Private Sub PictureBoxField165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField165.Click

        script.Action(5, 14)

    End Sub

    Private Sub PictureBoxField166_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField166.Click

        script.Action(5, 15)

    End Sub

    Private Sub PictureBoxField167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField167.Click

        ' Field 167 gives 166 \ 30 = 5 and 166 Mod 30 = 16.
        script.Action(5, 16)

    End Sub

    Private Sub PictureBoxField168_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField168.Click

        script.Action(5, 17)

    End Sub

    Private Sub PictureBoxField169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField169.Click

        script.Action(5, 18)

    End Sub

    Private Sub PictureBoxField170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField170.Click

        ' Field 170 gives 169 \ 30 = 5 and 169 Mod 30 = 19.
        script.Action(5, 19)

    End Sub

    Private Sub PictureBoxField171_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField171.Click

        script.Action(5, 20)

    End Sub

    Private Sub PictureBoxField172_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField172.Click

        script.Action(5, 21)

    End Sub

    Private Sub PictureBoxField173_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField173.Click

        ' Field 173 gives (5, 22). The reverse check gives 150 + 22 + 1 = 173.
        script.Action(5, 22)

    End Sub

    Private Sub PictureBoxField174_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField174.Click

        script.Action(5, 23)

    End Sub

    Private Sub PictureBoxField175_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField175.Click

        script.Action(5, 24)

    End Sub

    Private Sub PictureBoxField176_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField176.Click

        ' Field 176 gives 175 \ 30 = 5 and 175 Mod 30 = 25.
        script.Action(5, 25)

    End Sub

    Private Sub PictureBoxField177_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField177.Click

        script.Action(5, 26)

    End Sub

    Private Sub PictureBoxField178_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField178.Click

        script.Action(5, 27)

    End Sub

    Private Sub PictureBoxField179_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField179.Click

        ' Field 179 gives 178 \ 30 = 5 and 178 Mod 30 = 28.
        script.Action(5, 28)

    End Sub

    ''' <summary>
    ''' Field 180 closes row 5: 179 \ 30 = 5 and 179 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField180.Click

        ' 180 is six rows of thirty. Because the formula uses N - 1, the field count of each full
        ' row lands on column 29 of that row and not on column 0 of the next.
        script.Action(5, 29)

    End Sub

    ''' <summary>
    ''' Row 6 starts at field 181: 180 \ 30 = 6 and 180 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField181.Click

        ' Field 181 gives (6, 0). The reverse check gives 180 + 0 + 1 = 181.
        script.Action(6, 0)

    End Sub

    Private Sub PictureBoxField182_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField182.Click

        script.Action(6, 1)

    End Sub

    Private Sub PictureBoxField183_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField183.Click

        ' Field 183 gives 182 \ 30 = 6 and 182 Mod 30 = 2.
        script.Action(6, 2)

    End Sub

    Private Sub PictureBoxField184_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField184.Click

        script.Action(6, 3)

    End Sub

    Private Sub PictureBoxField185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField185.Click

        script.Action(6, 4)

    End Sub

    Private Sub PictureBoxField186_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField186.Click

        script.Action(6, 5)

    End Sub

    Private Sub PictureBoxField187_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField187.Click

        ' Field 187 gives 186 \ 30 = 6 and 186 Mod 30 = 6, matching 31 × 6 + 1 = 187 for the row 6
        ' cell where row and column are equal.
        script.Action(6, 6)

    End Sub

    Private Sub PictureBoxField188_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField188.Click

        script.Action(6, 7)

    End Sub

    Private Sub PictureBoxField189_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField189.Click

        script.Action(6, 8)

    End Sub

    Private Sub PictureBoxField190_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField190.Click

        ' Field 190 gives (6, 9). The reverse check gives 180 + 9 + 1 = 190.
        script.Action(6, 9)

    End Sub

    Private Sub PictureBoxField191_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField191.Click

        script.Action(6, 10)

    End Sub

    Private Sub PictureBoxField192_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField192.Click

        script.Action(6, 11)

    End Sub

    Private Sub PictureBoxField193_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField193.Click

        ' Field 193 gives 192 \ 30 = 6 and 192 Mod 30 = 12.
        script.Action(6, 12)

    End Sub

    Private Sub PictureBoxField194_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField194.Click

        script.Action(6, 13)

    End Sub

    Private Sub PictureBoxField195_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField195.Click

        script.Action(6, 14)

    End Sub

    Private Sub PictureBoxField196_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField196.Click

        ' Field 196 gives (6, 15), in the same column as field 106 three rows up, since 196 - 106
        ' = 90 = 3 × 30.
        script.Action(6, 15)

    End Sub

    Private Sub PictureBoxField197_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField197.Click

        script.Action(6, 16)

    End Sub

    Private Sub PictureBoxField198_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField198.Click

        script.Action(6, 17)

    End Sub

    Private Sub PictureBoxField199_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField199.Click

        ' Field 199 gives 198 \ 30 = 6 and 198 Mod 30 = 18.
        script.Action(6, 18)

    End Sub

    Private Sub PictureBoxField200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField200.Click

        script.Action(6, 19)

    End Sub

    Private Sub PictureBoxField201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField201.Click

        script.Action(6, 20)

    End Sub

    Private Sub PictureBoxField202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField202.Click

        ' Field 202 gives 201 \ 30 = 6 and 201 Mod 30 = 21.
        script.Action(6, 21)

    End Sub

    Private Sub PictureBoxField203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField203.Click

        script.Action(6, 22)

    End Sub

    Private Sub PictureBoxField204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField204.Click

        script.Action(6, 23)

    End Sub

    Private Sub PictureBoxField205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField205.Click

        ' Field 205 gives (6, 24). In row 6 the column is the field number minus 181.
        script.Action(6, 24)

    End Sub

    Private Sub PictureBoxField206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField206.Click

        script.Action(6, 25)

    End Sub

    Private Sub PictureBoxField207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField207.Click

        script.Action(6, 26)

    End Sub

    Private Sub PictureBoxField208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField208.Click

        ' Field 208 gives 207 \ 30 = 6 and 207 Mod 30 = 27.
        script.Action(6, 27)

    End Sub

    Private Sub PictureBoxField209_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField209.Click

        script.Action(6, 28)

    End Sub

    ''' <summary>
    ''' Field 210 closes row 6: 209 \ 30 = 6 and 209 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField210_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField210.Click

        ' Seven rows of thirty make 210, so fields 1 to 210 account for rows 0 to 6 and leave
        ' sixty fields for rows 7 and 8.
        script.Action(6, 29)

    End Sub

    ''' <summary>
    ''' Row 7 starts at field 211: 210 \ 30 = 7 and 210 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField211_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField211.Click

        ' Field 211 gives (7, 0). The reverse check gives 210 + 0 + 1 = 211.
        script.Action(7, 0)

    End Sub

    Private Sub PictureBoxField212_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField212.Click

        script.Action(7, 1)

    End Sub

    Private Sub PictureBoxField213_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField213.Click

        ' Field 213 gives 212 \ 30 = 7 and 212 Mod 30 = 2.
        script.Action(7, 2)

    End Sub

    Private Sub PictureBoxField214_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField214.Click

        script.Action(7, 3)

    End Sub

    Private Sub PictureBoxField215_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField215.Click

        ' Nothing here filters repeated clicks, so clicking this control twice calls script.Action
        ' twice with the same (7, 4).
        script.Action(7, 4)

    End Sub

    Private Sub PictureBoxField216_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField216.Click

        script.Action(7, 5)

    End Sub

    Private Sub PictureBoxField217_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField217.Click

        script.Action(7, 6)

    End Sub

    Private Sub PictureBoxField218_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField218.Click

        ' Field 218 gives 217 \ 30 = 7 and 217 Mod 30 = 7, matching 31 × 7 + 1 = 218 for the row 7
        ' cell where row and column are equal.
        script.Action(7, 7)

    End Sub

    Private Sub PictureBoxField219_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField219.Click

        script.Action(7, 8)

    End Sub

    Private Sub PictureBoxField220_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField220.Click

        ' Field 220 gives (7, 9). The reverse check gives 210 + 9 + 1 = 220.
        script.Action(7, 9)

    End Sub

    Private Sub PictureBoxField221_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField221.Click

        script.Action(7, 10)

    End Sub

    Private Sub PictureBoxField222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField222.Click

        script.Action(7, 11)

    End Sub

    Private Sub PictureBoxField223_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField223.Click

        ' Field 223 gives 222 \ 30 = 7 and 222 Mod 30 = 12.
        script.Action(7, 12)

    End Sub

    Private Sub PictureBoxField224_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField224.Click

        script.Action(7, 13)

    End Sub

    Private Sub PictureBoxField225_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField225.Click

        script.Action(7, 14)

    End Sub

    Private Sub PictureBoxField226_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField226.Click

        ' Field 226 gives (7, 15). In row 7 the column is the field number minus 211.
        script.Action(7, 15)

    End Sub

    Private Sub PictureBoxField227_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField227.Click

        script.Action(7, 16)

    End Sub

    Private Sub PictureBoxField228_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField228.Click

        script.Action(7, 17)

    End Sub

    Private Sub PictureBoxField229_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField229.Click

        ' Field 229 gives 228 \ 30 = 7 and 228 Mod 30 = 18.
        script.Action(7, 18)

    End Sub

    Private Sub PictureBoxField230_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField230.Click

        script.Action(7, 19)

    End Sub

    Private Sub PictureBoxField231_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField231.Click

        script.Action(7, 20)

    End Sub

    Private Sub PictureBoxField232_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField232.Click

        ' Field 232 gives 231 \ 30 = 7 and 231 Mod 30 = 21.
        script.Action(7, 21)

    End Sub

    Private Sub PictureBoxField233_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField233.Click

        script.Action(7, 22)

    End Sub

    Private Sub PictureBoxField234_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField234.Click

        script.Action(7, 23)

    End Sub

    Private Sub PictureBoxField235_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField235.Click

        ' Field 235 gives (7, 24). The reverse check gives 210 + 24 + 1 = 235.
        script.Action(7, 24)

    End Sub

    Private Sub PictureBoxField236_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField236.Click

        script.Action(7, 25)

    End Sub

    Private Sub PictureBoxField237_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField237.Click

        script.Action(7, 26)

    End Sub

    Private Sub PictureBoxField238_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField238.Click

        ' Field 238 gives 237 \ 30 = 7 and 237 Mod 30 = 27.
        script.Action(7, 27)

    End Sub

    Private Sub PictureBoxField239_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField239.Click

        script.Action(7, 28)

    End Sub

    ''' <summary>
    ''' Field 240 closes row 7: 239 \ 30 = 7 and 239 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField240_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField240.Click

        ' Field 240 is thirty numbers before field 270, so it holds the same column, 29, one row
        ' earlier than (8, 29).
        script.Action(7, 29)

    End Sub

    ''' <summary>
    ''' Row 8, the last row, starts at field 241: 240 \ 30 = 8 and 240 Mod 30 = 0. No handler passes
    ''' a row above 8.
    ''' </summary>
    Private Sub PictureBoxField241_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField241.Click

        ' Field 241 gives (8, 0). The reverse check gives 240 + 0 + 1 = 241, and with field 1 at
        ' (0, 0) it spans the full row range of column 0.
        script.Action(8, 0)

    End Sub

    Private Sub PictureBoxField242_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField242.Click

        script.Action(8, 1)

    End Sub

    Private Sub PictureBoxField243_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField243.Click

        ' Field 243 gives 242 \ 30 = 8 and 242 Mod 30 = 2.
        script.Action(8, 2)

    End Sub

    Private Sub PictureBoxField244_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField244.Click

        script.Action(8, 3)

    End Sub

    Private Sub PictureBoxField245_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField245.Click

        ' Nothing here catches an exception thrown by script.Action, so such an exception
        ' propagates out of this Click handler.
        script.Action(8, 4)

    End Sub

    Private Sub PictureBoxField246_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField246.Click

        script.Action(8, 5)

    End Sub

    Private Sub PictureBoxField247_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField247.Click

        script.Action(8, 6)

    End Sub

    Private Sub PictureBoxField248_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField248.Click

        script.Action(8, 7)

    End Sub

    Private Sub PictureBoxField249_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField249.Click

        ' Field 249 gives 248 \ 30 = 8 and 248 Mod 30 = 8, which is 31 × 8 + 1. The
        ' equal-row-and-column series ends here because no handler passes row 9.
        script.Action(8, 8)

    End Sub

    Private Sub PictureBoxField250_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField250.Click

        script.Action(8, 9)

    End Sub

    Private Sub PictureBoxField251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField251.Click

        ' Field 251 gives (8, 10). The reverse check gives 240 + 10 + 1 = 251.
        script.Action(8, 10)

    End Sub

    Private Sub PictureBoxField252_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField252.Click

        script.Action(8, 11)

    End Sub

    Private Sub PictureBoxField253_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField253.Click

        script.Action(8, 12)

    End Sub

    Private Sub PictureBoxField254_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField254.Click

        ' Field 254 gives 253 \ 30 = 8 and 253 Mod 30 = 13.
        script.Action(8, 13)

    End Sub

    Private Sub PictureBoxField255_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField255.Click

        script.Action(8, 14)

    End Sub

    Private Sub PictureBoxField256_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField256.Click

        script.Action(8, 15)

    End Sub

    Private Sub PictureBoxField257_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField257.Click

        ' Field 257 gives (8, 16). In row 8 the column is the field number minus 241.
        script.Action(8, 16)

    End Sub

    Private Sub PictureBoxField258_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField258.Click

        script.Action(8, 17)

    End Sub

    Private Sub PictureBoxField259_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField259.Click

        script.Action(8, 18)

    End Sub

    Private Sub PictureBoxField260_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField260.Click

        ' Field 260 gives 259 \ 30 = 8 and 259 Mod 30 = 19.
        script.Action(8, 19)

    End Sub

    Private Sub PictureBoxField261_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField261.Click

        script.Action(8, 20)

    End Sub

    Private Sub PictureBoxField262_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField262.Click

        script.Action(8, 21)

    End Sub

    Private Sub PictureBoxField263_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField263.Click

        ' Field 263 gives 262 \ 30 = 8 and 262 Mod 30 = 22.
        script.Action(8, 22)

    End Sub

    Private Sub PictureBoxField264_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField264.Click

        script.Action(8, 23)

    End Sub

    Private Sub PictureBoxField265_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField265.Click

        script.Action(8, 24)

    End Sub

    Private Sub PictureBoxField266_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField266.Click

        ' Field 266 gives (8, 25), eight rows below field 26's (0, 25), since 266 - 26 = 240 = 8 ×
        ' 30.
        script.Action(8, 25)

    End Sub

    Private Sub PictureBoxField267_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField267.Click

        script.Action(8, 26)

    End Sub

    Private Sub PictureBoxField268_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField268.Click

        script.Action(8, 27)

    End Sub

    Private Sub PictureBoxField269_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField269.Click

        ' Field 269 gives (8, 28). The reverse check gives 240 + 28 + 1 = 269, and only field 270
        ' passes a larger pair.
        script.Action(8, 28)

    End Sub

    ''' <summary>
    ''' Field 270 is the last cell of the grid. Since 270 = 9 × 30, it gives (8, 29), the largest
    ''' row and column any handler passes.
    ''' </summary>
    Private Sub PictureBoxField270_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField270.Click

        ' Click is raised on the window's UI thread, so the form does not respond to further
        ' clicks until script.Action returns.
        script.Action(8, 29)

    End Sub

End Class
