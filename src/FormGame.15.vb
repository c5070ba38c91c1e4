' Forwards mouse-enter events from a grid of picture boxes to ShowUnitInfo on the form's script
' member, turning each box into a fixed zero-based row and column. Every handler is bound to
' exactly one control by its Handles clause and passes two literal numbers. The link between a
' control and its square therefore lives only in the control name and those literals, and nothing
' is computed when the event fires. Two squares in row 7, fields 218 and 233, also call
' ShowBaseInfo right after ShowUnitInfo with the same coordinates. The handlers keep no state of
' their own, so each event leads only to the calls written in its body, in that order.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Events"

    ''' <summary>
    ''' Each handler is bound to one square by its Handles clause and passes that square's position
    ''' as fixed numbers. Field N maps to row (N - 1) \ 30 and column (N - 1) Mod 30. For example,
    ''' 59 gives 58, and 58 \ 30 = 1 with 58 Mod 30 = 28, so the call is (1, 28). The sender and e
    ''' arguments are never read. Copying a handler without editing both the control name and the
    ''' two numbers will report a different square than the one the mouse is over.
    ''' </summary>
    Private Sub PictureBoxField59_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField59.MouseEnter
        ' The first argument is the row and the second is the column. Both are zero-based, and
        ' columns run from 0 to 29, so one row holds 30 squares.
        script.ShowUnitInfo(1, 28)
    End Sub

    ''' <summary>
    ''' Field 60 is the last square of row 1. The next field wraps to column 0 of the following row.
    ''' </summary>
    Private Sub PictureBoxField60_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField60.MouseEnter
        ' Field 60 gives 59, and 59 \ 30 = 1 with 59 Mod 30 = 29, the highest column the 0 to 29
        ' range allows.
        script.ShowUnitInfo(1, 29)
    End Sub

    ''' <summary>
    ''' Row 2 starts here because 2 * 30 + 0 + 1 = 61. Every row start follows that rule: the field
    ''' number is row * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField61_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField61.MouseEnter
        ' Field 61 gives 60, which divides evenly: 60 \ 30 = 2 and 60 Mod 30 = 0, so the row steps
        ' up and the column resets.
        script.ShowUnitInfo(2, 0)
    End Sub

    ''' <summary>
    ''' Within a row, the field number and the column rise together by one, so field 62 is column 1.
    ''' </summary>
    Private Sub PictureBoxField62_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField62.MouseEnter
        script.ShowUnitInfo(2, 1)
    End Sub

    ''' <summary>
    ''' Field 63: 62 \ 30 = 2 and 62 Mod 30 = 2, so row and column are both 2 here.
    ''' </summary>
    Private Sub PictureBoxField63_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField63.MouseEnter
        script.ShowUnitInfo(2, 2)
    End Sub

    ''' <summary>
    ''' 64 - 61 = 3, counting from field 61, which is column 0 of row 2.
    ''' </summary>
    Private Sub PictureBoxField64_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField64.MouseEnter
        script.ShowUnitInfo(2, 3)
    End Sub

    ''' <summary>
    ''' Field 65 gives 64, and 64 Mod 30 = 4 for the column.
    ''' </summary>
    Private Sub PictureBoxField65_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField65.MouseEnter
        script.ShowUnitInfo(2, 4)
    End Sub

    ''' <summary>
    ''' Column 5, because 66 is five fields past the row start at 61.
    ''' </summary>
    Private Sub PictureBoxField66_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField66.MouseEnter
        script.ShowUnitInfo(2, 5)
    End Sub

    ''' <summary>
    ''' 67 - 1 = 66, and 66 \ 30 = 2 with 66 Mod 30 = 6.
    ''' </summary>
    Private Sub PictureBoxField67_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField67.MouseEnter
        script.ShowUnitInfo(2, 6)
    End Sub

    ''' <summary>
    ''' Field 68 sits 7 fields after 61, hence column 7.
    ''' </summary>
    Private Sub PictureBoxField68_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField68.MouseEnter
        script.ShowUnitInfo(2, 7)
    End Sub

    ''' <summary>
    ''' Field 69 maps to column 8 because 68 Mod 30 = 8.
    ''' </summary>
    Private Sub PictureBoxField69_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField69.MouseEnter
        script.ShowUnitInfo(2, 8)
    End Sub

    ''' <summary>
    ''' Field 70 is column 9, not 10, because columns are zero-based: 70 - 61 = 9.
    ''' </summary>
    Private Sub PictureBoxField70_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField70.MouseEnter
        script.ShowUnitInfo(2, 9)
    End Sub

    ''' <summary>
    ''' 71 - 61 = 10. Renaming the control without editing the Handles clause stops the build,
    ''' because Handles must name a WithEvents member of the form.
    ''' </summary>
    Private Sub PictureBoxField71_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField71.MouseEnter
        script.ShowUnitInfo(2, 10)
    End Sub

    ''' <summary>
    ''' Field 72: 71 \ 30 = 2 and 71 Mod 30 = 11.
    ''' </summary>
    Private Sub PictureBoxField72_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField72.MouseEnter
        script.ShowUnitInfo(2, 11)
    End Sub

    ''' <summary>
    ''' Column 12, since 72 Mod 30 = 12.
    ''' </summary>
    Private Sub PictureBoxField73_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField73.MouseEnter
        script.ShowUnitInfo(2, 12)
    End Sub

    ''' <summary>
    ''' 74 - 61 = 13.
    ''' </summary>
    Private Sub PictureBoxField74_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField74.MouseEnter
        script.ShowUnitInfo(2, 13)
    End Sub

    ''' <summary>
    ''' Field 75 gives 74, and 74 Mod 30 = 14.
    ''' </summary>
    Private Sub PictureBoxField75_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField75.MouseEnter
        script.ShowUnitInfo(2, 14)
    End Sub

    ''' <summary>
    ''' 76 - 61 = 15, the first column of the row's right half, which covers columns 15 to 29.
    ''' </summary>
    Private Sub PictureBoxField76_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField76.MouseEnter
        script.ShowUnitInfo(2, 15)
    End Sub

    ''' <summary>
    ''' 77 - 1 = 76, and 76 - 60 = 16.
    ''' </summary>
    Private Sub PictureBoxField77_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField77.MouseEnter
        script.ShowUnitInfo(2, 16)
    End Sub

    ''' <summary>
    ''' Column 17: 77 Mod 30 = 17.
    ''' </summary>
    Private Sub PictureBoxField78_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField78.MouseEnter
        script.ShowUnitInfo(2, 17)
    End Sub

    ''' <summary>
    ''' Field 79 gives 78, and 78 \ 30 = 2 with 78 Mod 30 = 18.
    ''' </summary>
    Private Sub PictureBoxField79_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField79.MouseEnter
        script.ShowUnitInfo(2, 18)
    End Sub

    ''' <summary>
    ''' 80 - 61 = 19.
    ''' </summary>
    Private Sub PictureBoxField80_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField80.MouseEnter
        script.ShowUnitInfo(2, 19)
    End Sub

    ''' <summary>
    ''' Column 20, since 80 Mod 30 = 20.
    ''' </summary>
    Private Sub PictureBoxField81_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField81.MouseEnter
        script.ShowUnitInfo(2, 20)
    End Sub

    ''' <summary>
    ''' 82 - 61 = 21.
    ''' </summary>
    Private Sub PictureBoxField82_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField82.MouseEnter
        script.ShowUnitInfo(2, 21)
    End Sub

    ''' <summary>
    ''' Field 83: 82 Mod 30 = 22.
    ''' </summary>
    Private Sub PictureBoxField83_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField83.MouseEnter
        script.ShowUnitInfo(2, 22)
    End Sub

    ''' <summary>
    ''' 84 - 61 = 23.
    ''' </summary>
    Private Sub PictureBoxField84_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField84.MouseEnter
        script.ShowUnitInfo(2, 23)
    End Sub

    ''' <summary>
    ''' Column 24 because 84 Mod 30 = 24.
    ''' </summary>
    Private Sub PictureBoxField85_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField85.MouseEnter
        script.ShowUnitInfo(2, 24)
    End Sub

    ''' <summary>
    ''' 86 - 61 = 25.
    ''' </summary>
    Private Sub PictureBoxField86_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField86.MouseEnter
        script.ShowUnitInfo(2, 25)
    End Sub

    ''' <summary>
    ''' Field 87 gives 86, and 86 Mod 30 = 26.
    ''' </summary>
    Private Sub PictureBoxField87_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField87.MouseEnter
        script.ShowUnitInfo(2, 26)
    End Sub

    ''' <summary>
    ''' 88 - 61 = 27.
    ''' </summary>
    Private Sub PictureBoxField88_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField88.MouseEnter
        script.ShowUnitInfo(2, 27)
    End Sub

    ''' <summary>
    ''' Column 28: 88 \ 30 = 2 and 88 Mod 30 = 28.
    ''' </summary>
    Private Sub PictureBoxField89_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField89.MouseEnter
        script.ShowUnitInfo(2, 28)
    End Sub

    ''' <summary>
    ''' Field 90 closes row 2: 89 \ 30 = 2 and 89 Mod 30 = 29, so field 91 wraps to row 3.
    ''' </summary>
    Private Sub PictureBoxField90_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField90.MouseEnter
        script.ShowUnitInfo(2, 29)
    End Sub

    ''' <summary>
    ''' Row 3 starts at field 91, since 3 * 30 + 1 = 91. The last field of row 2 was 90, at column
    ''' 29.
    ''' </summary>
    Private Sub PictureBoxField91_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField91.MouseEnter
        ' For field 91, 90 \ 30 = 3 and 90 Mod 30 = 0, the same wrap that happens between fields
        ' 60 and 61.
        script.ShowUnitInfo(3, 0)
    End Sub

    ''' <summary>
    ''' Field 92: 91 \ 30 = 3 and 91 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField92_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField92.MouseEnter
        script.ShowUnitInfo(3, 1)
    End Sub

    ''' <summary>
    ''' 93 - 91 = 2.
    ''' </summary>
    Private Sub PictureBoxField93_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField93.MouseEnter
        script.ShowUnitInfo(3, 2)
    End Sub

    ''' <summary>
    ''' Column 3, as 93 Mod 30 = 3, so row and column match here as they do at field 63.
    ''' </summary>
    Private Sub PictureBoxField94_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField94.MouseEnter
        script.ShowUnitInfo(3, 3)
    End Sub

    ''' <summary>
    ''' 95 - 91 = 4.
    ''' </summary>
    Private Sub PictureBoxField95_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField95.MouseEnter
        script.ShowUnitInfo(3, 4)
    End Sub

    ''' <summary>
    ''' Field 96 gives 95, and 95 Mod 30 = 5.
    ''' </summary>
    Private Sub PictureBoxField96_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField96.MouseEnter
        script.ShowUnitInfo(3, 5)
    End Sub

    ''' <summary>
    ''' 97 - 91 = 6.
    ''' </summary>
    Private Sub PictureBoxField97_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField97.MouseEnter
        script.ShowUnitInfo(3, 6)
    End Sub

    ''' <summary>
    ''' Column 7: 97 Mod 30 = 7. This column holds a base square only in row 7, so this handler
    ''' makes the unit call alone.
    ''' </summary>
    Private Sub PictureBoxField98_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField98.MouseEnter
        script.ShowUnitInfo(3, 7)
    End Sub

    ''' <summary>
    ''' 99 - 91 = 8.
    ''' </summary>
    Private Sub PictureBoxField99_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField99.MouseEnter
        script.ShowUnitInfo(3, 8)
    End Sub

    ''' <summary>
    ''' Field 100 is column 9: 99 \ 30 = 3 and 99 Mod 30 = 9. The three-digit name changes nothing
    ''' in the mapping.
    ''' </summary>
    Private Sub PictureBoxField100_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField100.MouseEnter
        script.ShowUnitInfo(3, 9)
    End Sub

    ''' <summary>
    ''' 101 - 91 = 10.
    ''' </summary>
    Private Sub PictureBoxField101_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField101.MouseEnter
        script.ShowUnitInfo(3, 10)
    End Sub

    ''' <summary>
    ''' Column 11, since 101 Mod 30 = 11.
    ''' </summary>
    Private Sub PictureBoxField102_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField102.MouseEnter
        script.ShowUnitInfo(3, 11)
    End Sub

    ''' <summary>
    ''' 103 - 91 = 12.
    ''' </summary>
    Private Sub PictureBoxField103_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField103.MouseEnter
        script.ShowUnitInfo(3, 12)
    End Sub

    ''' <summary>
    ''' Field 104 gives 103, and 103 Mod 30 = 13.
    ''' </summary>
    Private Sub PictureBoxField104_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField104.MouseEnter
        script.ShowUnitInfo(3, 13)
    End Sub

    ''' <summary>
    ''' 105 - 91 = 14.
    ''' </summary>
    Private Sub PictureBoxField105_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField105.MouseEnter
        script.ShowUnitInfo(3, 14)
    End Sub

    ''' <summary>
    ''' Column 15: 105 Mod 30 = 15.
    ''' </summary>
    Private Sub PictureBoxField106_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField106.MouseEnter
        script.ShowUnitInfo(3, 15)
    End Sub

    ''' <summary>
    ''' 107 - 91 = 16.
    ''' </summary>
    Private Sub PictureBoxField107_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField107.MouseEnter
        script.ShowUnitInfo(3, 16)
    End Sub

    ''' <summary>
    ''' Field 108: 107 \ 30 = 3 and 107 Mod 30 = 17.
    ''' </summary>
    Private Sub PictureBoxField108_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField108.MouseEnter
        script.ShowUnitInfo(3, 17)
    End Sub

    ''' <summary>
    ''' 109 - 91 = 18.
    ''' </summary>
    Private Sub PictureBoxField109_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField109.MouseEnter
        script.ShowUnitInfo(3, 18)
    End Sub

    ''' <summary>
    ''' Column 19 because 109 Mod 30 = 19.
    ''' </summary>
    Private Sub PictureBoxField110_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField110.MouseEnter
        script.ShowUnitInfo(3, 19)
    End Sub

    ''' <summary>
    ''' 111 - 91 = 20.
    ''' </summary>
    Private Sub PictureBoxField111_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField111.MouseEnter
        script.ShowUnitInfo(3, 20)
    End Sub

    ''' <summary>
    ''' Field 112 gives 111, and 111 Mod 30 = 21.
    ''' </summary>
    Private Sub PictureBoxField112_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField112.MouseEnter
        script.ShowUnitInfo(3, 21)
    End Sub

    ''' <summary>
    ''' 113 - 91 = 22. Column 22 is a base column only in row 7, so this handler keeps to the single
    ''' unit call.
    ''' </summary>
    Private Sub PictureBoxField113_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField113.MouseEnter
        script.ShowUnitInfo(3, 22)
    End Sub

    ''' <summary>
    ''' Column 23: 113 Mod 30 = 23.
    ''' </summary>
    Private Sub PictureBoxField114_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField114.MouseEnter
        script.ShowUnitInfo(3, 23)
    End Sub

    ''' <summary>
    ''' 115 - 91 = 24.
    ''' </summary>
    Private Sub PictureBoxField115_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField115.MouseEnter
        script.ShowUnitInfo(3, 24)
    End Sub

    ''' <summary>
    ''' Field 116: 115 Mod 30 = 25.
    ''' </summary>
    Private Sub PictureBoxField116_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField116.MouseEnter
        script.ShowUnitInfo(3, 25)
    End Sub

    ''' <summary>
    ''' 117 - 91 = 26.
    ''' </summary>
    Private Sub PictureBoxField117_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField117.MouseEnter
        script.ShowUnitInfo(3, 26)
    End Sub

    ''' <summary>
    ''' Column 27, since 117 Mod 30 = 27.
    ''' </summary>
    Private Sub PictureBoxField118_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField118.MouseEnter
        script.ShowUnitInfo(3, 27)
    End Sub

    ''' <summary>
    ''' 119 - 91 = 28.
    ''' </summary>
    Private Sub PictureBoxField119_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField119.MouseEnter
        script.ShowUnitInfo(3, 28)
    End Sub

    ''' <summary>
    ''' Field 120 ends row 3: 119 \ 30 = 3 and 119 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField120_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField120.MouseEnter
        script.ShowUnitInfo(3, 29)
    End Sub

    ''' <summary>
    ''' Row 4 starts at field 121, since 4 * 30 + 1 = 121.
    ''' </summary>
    Private Sub PictureBoxField121_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField121.MouseEnter
        ' Field 121 gives 120, and 120 \ 30 = 4 with no remainder, so the column restarts at 0.
        script.ShowUnitInfo(4, 0)
    End Sub

    ''' <summary>
    ''' Field 122: 121 \ 30 = 4 and 121 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField122_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField122.MouseEnter
        script.ShowUnitInfo(4, 1)
    End Sub

    ''' <summary>
    ''' 123 - 121 = 2.
    ''' </summary>
    Private Sub PictureBoxField123_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField123.MouseEnter
        script.ShowUnitInfo(4, 2)
    End Sub

    ''' <summary>
    ''' Column 3: 123 Mod 30 = 3.
    ''' </summary>
    Private Sub PictureBoxField124_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField124.MouseEnter
        script.ShowUnitInfo(4, 3)
    End Sub

    ''' <summary>
    ''' Field 125 is (4, 4): 124 \ 30 = 4 and 124 Mod 30 = 4.
    ''' </summary>
    Private Sub PictureBoxField125_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField125.MouseEnter
        script.ShowUnitInfo(4, 4)
    End Sub

    ''' <summary>
    ''' 126 - 121 = 5.
    ''' </summary>
    Private Sub PictureBoxField126_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField126.MouseEnter
        script.ShowUnitInfo(4, 5)
    End Sub

    ''' <summary>
    ''' Column 6, since 126 Mod 30 = 6.
    ''' </summary>
    Private Sub PictureBoxField127_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField127.MouseEnter
        script.ShowUnitInfo(4, 6)
    End Sub

    ''' <summary>
    ''' 128 - 121 = 7.
    ''' </summary>
    Private Sub PictureBoxField128_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField128.MouseEnter
        script.ShowUnitInfo(4, 7)
    End Sub

    ''' <summary>
    ''' Field 129 gives 128, and 128 Mod 30 = 8.
    ''' </summary>
    Private Sub PictureBoxField129_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField129.MouseEnter
        script.ShowUnitInfo(4, 8)
    End Sub

    ''' <summary>
    ''' 130 - 121 = 9.
    ''' </summary>
    Private Sub PictureBoxField130_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField130.MouseEnter
        script.ShowUnitInfo(4, 9)
    End Sub

    ''' <summary>
    ''' Column 10: 130 Mod 30 = 10.
    ''' </summary>
    Private Sub PictureBoxField131_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField131.MouseEnter
        script.ShowUnitInfo(4, 10)
    End Sub

    ''' <summary>
    ''' 132 - 121 = 11.
    ''' </summary>
    Private Sub PictureBoxField132_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField132.MouseEnter
        script.ShowUnitInfo(4, 11)
    End Sub

    ''' <summary>
    ''' Field 133: 132 Mod 30 = 12.
    ''' </summary>
    Private Sub PictureBoxField133_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField133.MouseEnter
        script.ShowUnitInfo(4, 12)
    End Sub

    ''' <summary>
    ''' 134 - 121 = 13.
    ''' </summary>
    Private Sub PictureBoxField134_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField134.MouseEnter
        script.ShowUnitInfo(4, 13)
    End Sub

    ''' <summary>
    ''' Column 14 because 134 Mod 30 = 14.
    ''' </summary>
    Private Sub PictureBoxField135_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField135.MouseEnter
        script.ShowUnitInfo(4, 14)
    End Sub

    ''' <summary>
    ''' 136 - 121 = 15.
    ''' </summary>
    Private Sub PictureBoxField136_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField136.MouseEnter
        script.ShowUnitInfo(4, 15)
    End Sub

    ''' <summary>
    ''' Field 137 gives 136, and 136 Mod 30 = 16.
    ''' </summary>
    Private Sub PictureBoxField137_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField137.MouseEnter
        script.ShowUnitInfo(4, 16)
    End Sub

    ''' <summary>
    ''' 138 - 121 = 17.
    ''' </summary>
    Private Sub PictureBoxField138_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField138.MouseEnter
        script.ShowUnitInfo(4, 17)
    End Sub

    ''' <summary>
    ''' Column 18: 138 Mod 30 = 18.
    ''' </summary>
    Private Sub PictureBoxField139_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField139.MouseEnter
        script.ShowUnitInfo(4, 18)
    End Sub

    ''' <summary>
    ''' 140 - 121 = 19.
    ''' </summary>
    Private Sub PictureBoxField140_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField140.MouseEnter
        script.ShowUnitInfo(4, 19)
    End Sub

    ''' <summary>
    ''' Field 141: 140 \ 30 = 4 and 140 Mod 30 = 20.
    ''' </summary>
    Private Sub PictureBoxField141_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField141.MouseEnter
        script.ShowUnitInfo(4, 20)
    End Sub

    ''' <summary>
    ''' 142 - 121 = 21.
    ''' </summary>
    Private Sub PictureBoxField142_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField142.MouseEnter
        script.ShowUnitInfo(4, 21)
    End Sub

    ''' <summary>
    ''' Column 22, since 142 Mod 30 = 22.
    ''' </summary>
    Private Sub PictureBoxField143_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField143.MouseEnter
        script.ShowUnitInfo(4, 22)
    End Sub

    ''' <summary>
    ''' 144 - 121 = 23.
    ''' </summary>
    Private Sub PictureBoxField144_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField144.MouseEnter
        script.ShowUnitInfo(4, 23)
    End Sub

    ''' <summary>
    ''' Field 145 gives 144, and 144 Mod 30 = 24.
    ''' </summary>
    Private Sub PictureBoxField145_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField145.MouseEnter
        script.ShowUnitInfo(4, 24)
    End Sub

    ''' <summary>
    ''' 146 - 121 = 25.
    ''' </summary>
    Private Sub PictureBoxField146_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField146.MouseEnter
        script.ShowUnitInfo(4, 25)
    End Sub

    ''' <summary>
    ''' Column 26: 146 Mod 30 = 26.
    ''' </summary>
    Private Sub PictureBoxField147_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField147.MouseEnter
        script.ShowUnitInfo(4, 26)
    End Sub

    ''' <summary>
    ''' 148 - 121 = 27.
    ''' </summary>
    Private Sub PictureBoxField148_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField148.MouseEnter
        script.ShowUnitInfo(4, 27)
    End Sub

    ''' <summary>
    ''' Field 149: 148 Mod 30 = 28.
    ''' </summary>
    Private Sub PictureBoxField149_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField149.MouseEnter
        script.ShowUnitInfo(4, 28)
    End Sub

    ''' <summary>
    ''' Field 150 ends row 4 at column 29, because 149 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField150_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField150.MouseEnter
        script.ShowUnitInfo(4, 29)
    End Sub

    ''' <summary>
    ''' Row 5 starts at field 151, since 5 * 30 + 1 = 151.
    ''' </summary>
    Private Sub PictureBoxField151_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField151.MouseEnter
        ' Field 151 gives 150, and 150 \ 30 = 5 with remainder 0.
        script.ShowUnitInfo(5, 0)
    End Sub

    ''' <summary>
    ''' Field 152: 151 \ 30 = 5 and 151 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField152_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField152.MouseEnter
        script.ShowUnitInfo(5, 1)
    End Sub

    ''' <summary>
    ''' 153 - 151 = 2.
    ''' </summary>
    Private Sub PictureBoxField153_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField153.MouseEnter
        script.ShowUnitInfo(5, 2)
    End Sub

    ''' <summary>
    ''' Column 3: 153 Mod 30 = 3.
    ''' </summary>
    Private Sub PictureBoxField154_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField154.MouseEnter
        script.ShowUnitInfo(5, 3)
    End Sub

    ''' <summary>
    ''' 155 - 151 = 4.
    ''' </summary>
    Private Sub PictureBoxField155_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField155.MouseEnter
        script.ShowUnitInfo(5, 4)
    End Sub

    ''' <summary>
    ''' Field 156 is (5, 5): 155 \ 30 = 5 and 155 Mod 30 = 5.
    ''' </summary>
    Private Sub PictureBoxField156_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField156.MouseEnter
        script.ShowUnitInfo(5, 5)
    End Sub

    ''' <summary>
    ''' 157 - 151 = 6.
    ''' </summary>
    Private Sub PictureBoxField157_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField157.MouseEnter
        script.ShowUnitInfo(5, 6)
    End Sub

    ''' <summary>
    ''' Column 7, since 157 Mod 30 = 7.
    ''' </summary>
    Private Sub PictureBoxField158_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField158.MouseEnter
        script.ShowUnitInfo(5, 7)
    End Sub

    ''' <summary>
    ''' 159 - 151 = 8.
    ''' </summary>
    Private Sub PictureBoxField159_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField159.MouseEnter
        script.ShowUnitInfo(5, 8)
    End Sub

    ''' <summary>
    ''' Field 160 gives 159, and 159 Mod 30 = 9.
    ''' </summary>
    Private Sub PictureBoxField160_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField160.MouseEnter
        script.ShowUnitInfo(5, 9)
    End Sub

    ''' <summary>
    ''' 161 - 151 = 10.
    ''' </summary>
    Private Sub PictureBoxField161_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField161.MouseEnter
        script.ShowUnitInfo(5, 10)
    End Sub

    ''' <summary>
    ''' Column 11: 161 Mod 30 = 11.
    ''' </summary>
    Private Sub PictureBoxField162_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField162.MouseEnter
        script.ShowUnitInfo(5, 11)
    End Sub

    ''' <summary>
    ''' 163 - 151 = 12.
    ''' </summary>
    Private Sub PictureBoxField163_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField163.MouseEnter
        script.ShowUnitInfo(5, 12)
    End Sub

    ''' <summary>
    ''' Field 164: 163 Mod 30 = 13.
    ''' </summary>
    Private Sub PictureBoxField164_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField164.MouseEnter
        script.ShowUnitInfo(5, 13)
    End Sub

    ''' <summary>
    ''' 165 - 151 = 14.
    ''' </summary>
    Private Sub PictureBoxField165_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField165.MouseEnter
        script.ShowUnitInfo(5, 14)
    End Sub

    ''' <summary>
    ''' Column 15 because 165 Mod 30 = 15.
    ''' </summary>
    Private Sub PictureBoxField166_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField166.MouseEnter
        script.ShowUnitInfo(5, 15)
    End Sub

    ''' <summary>
    ''' 167 - 151 = 16.
    ''' </summary>
    Private Sub PictureBoxField167_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField167.MouseEnter
        script.ShowUnitInfo(5, 16)
    End Sub

    ''' <summary>
    ''' Field 168 gives 167, and 167 Mod 30 = 17.
    ''' </summary>
    Private Sub PictureBoxField168_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField168.MouseEnter
        script.ShowUnitInfo(5, 17)
    End Sub

    ''' <summary>
    ''' 169 - 151 = 18.
    ''' </summary>
    Private Sub PictureBoxField169_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField169.MouseEnter
        script.ShowUnitInfo(5, 18)
    End Sub

    ''' <summary>
    ''' Column 19: 169 Mod 30 = 19.
    ''' </summary>
    Private Sub PictureBoxField170_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField170.MouseEnter
        script.ShowUnitInfo(5, 19)
    End Sub

    ''' <summary>
    ''' 171 - 151 = 20.
    ''' </summary>
    Private Sub PictureBoxField171_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField171.MouseEnter
        script.ShowUnitInfo(5, 20)
    End Sub

    ''' <summary>
    ''' Field 172: 171 \ 30 = 5 and 171 Mod 30 = 21.
    ''' </summary>
    Private Sub PictureBoxField172_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField172.MouseEnter
        script.ShowUnitInfo(5, 21)
    End Sub

    ''' <summary>
    ''' 173 - 151 = 22.
    ''' </summary>
    Private Sub PictureBoxField173_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField173.MouseEnter
        script.ShowUnitInfo(5, 22)
    End Sub

    ''' <summary>
    ''' Column 23, since 173 Mod 30 = 23.
    ''' </summary>
    Private Sub PictureBoxField174_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField174.MouseEnter
        script.ShowUnitInfo(5, 23)
    End Sub

    ''' <summary>
    ''' 175 - 151 = 24.
    ''' </summary>
    Private Sub PictureBoxField175_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField175.MouseEnter
        script.ShowUnitInfo(5, 24)
    End Sub

    ''' <summary>
    ''' Field 176 gives 175, and 175 Mod 30 = 25.
    ''' </summary>
    Private Sub PictureBoxField176_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField176.MouseEnter
        script.ShowUnitInfo(5, 25)
    End Sub

    ''' <summary>
    ''' 177 - 151 = 26.
    ''' </summary>
    Private Sub PictureBoxField177_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField177.MouseEnter
        script.ShowUnitInfo(5, 26)
    End Sub

    ''' <summary>
    ''' Column 27: 177 Mod 30 = 27.
    ''' </summary>
    Private Sub PictureBoxField178_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField178.MouseEnter
        script.ShowUnitInfo(5, 27)
    End Sub

    ''' <summary>
    ''' 179 - 151 = 28.
    ''' </summary>
    Private Sub PictureBoxField179_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField179.MouseEnter
        script.ShowUnitInfo(5, 28)
    End Sub

    ''' <summary>
    ''' Field 180 ends row 5: 179 \ 30 = 5 and 179 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField180_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField180.MouseEnter
        script.ShowUnitInfo(5, 29)
    End Sub

    ''' <summary>
    ''' Row 6 starts at field 181, since 6 * 30 + 1 = 181.
    ''' </summary>
    Private Sub PictureBoxField181_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField181.MouseEnter
        ' Field 181 gives 180, and 180 \ 30 = 6 with remainder 0, so the row steps to 6 and the
        ' column restarts at 0.
        script.ShowUnitInfo(6, 0)
    End Sub

    ''' <summary>
    ''' Field 182: 181 \ 30 = 6 and 181 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField182_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField182.MouseEnter
        script.ShowUnitInfo(6, 1)
    End Sub

    ''' <summary>
    ''' 183 - 181 = 2.
    ''' </summary>
    Private Sub PictureBoxField183_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField183.MouseEnter
        script.ShowUnitInfo(6, 2)
    End Sub

    ''' <summary>
    ''' Column 3: 183 Mod 30 = 3.
    ''' </summary>
    Private Sub PictureBoxField184_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField184.MouseEnter
        script.ShowUnitInfo(6, 3)
    End Sub

    ''' <summary>
    ''' 185 - 181 = 4.
    ''' </summary>
    Private Sub PictureBoxField185_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField185.MouseEnter
        script.ShowUnitInfo(6, 4)
    End Sub

    ''' <summary>
    ''' Field 186 gives 185, and 185 Mod 30 = 5.
    ''' </summary>
    Private Sub PictureBoxField186_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField186.MouseEnter
        script.ShowUnitInfo(6, 5)
    End Sub

    ''' <summary>
    ''' Field 187 is (6, 6): 186 \ 30 = 6 and 186 Mod 30 = 6.
    ''' </summary>
    Private Sub PictureBoxField187_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField187.MouseEnter
        script.ShowUnitInfo(6, 6)
    End Sub

    ''' <summary>
    ''' 188 - 181 = 7. Field 218, thirty numbers later, is the base square in this same column.
    ''' </summary>
    Private Sub PictureBoxField188_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField188.MouseEnter
        script.ShowUnitInfo(6, 7)
    End Sub

    ''' <summary>
    ''' 189 - 181 = 8.
    ''' </summary>
    Private Sub PictureBoxField189_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField189.MouseEnter
        script.ShowUnitInfo(6, 8)
    End Sub

    ''' <summary>
    ''' Column 9: 189 Mod 30 = 9.
    ''' </summary>
    Private Sub PictureBoxField190_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField190.MouseEnter
        script.ShowUnitInfo(6, 9)
    End Sub

    ''' <summary>
    ''' 191 - 181 = 10.
    ''' </summary>
    Private Sub PictureBoxField191_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField191.MouseEnter
        script.ShowUnitInfo(6, 10)
    End Sub

    ''' <summary>
    ''' Field 192: 191 Mod 30 = 11.
    ''' </summary>
    Private Sub PictureBoxField192_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField192.MouseEnter
        script.ShowUnitInfo(6, 11)
    End Sub

    ''' <summary>
    ''' 193 - 181 = 12.
    ''' </summary>
    Private Sub PictureBoxField193_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField193.MouseEnter
        script.ShowUnitInfo(6, 12)
    End Sub

    ''' <summary>
    ''' Column 13 because 193 Mod 30 = 13.
    ''' </summary>
    Private Sub PictureBoxField194_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField194.MouseEnter
        script.ShowUnitInfo(6, 13)
    End Sub

    ''' <summary>
    ''' 195 - 181 = 14.
    ''' </summary>
    Private Sub PictureBoxField195_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField195.MouseEnter
        script.ShowUnitInfo(6, 14)
    End Sub

    ''' <summary>
    ''' Field 196 gives 195, and 195 Mod 30 = 15.
    ''' </summary>
    Private Sub PictureBoxField196_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField196.MouseEnter
        script.ShowUnitInfo(6, 15)
    End Sub

    ''' <summary>
    ''' 197 - 181 = 16.
    ''' </summary>
    Private Sub PictureBoxField197_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField197.MouseEnter
        script.ShowUnitInfo(6, 16)
    End Sub

    ''' <summary>
    ''' Column 17: 197 Mod 30 = 17.
    ''' </summary>
    Private Sub PictureBoxField198_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField198.MouseEnter
        script.ShowUnitInfo(6, 17)
    End Sub

    ''' <summary>
    ''' 199 - 181 = 18.
    ''' </summary>
    Private Sub PictureBoxField199_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField199.MouseEnter
        script.ShowUnitInfo(6, 18)
    End Sub

    ''' <summary>
    ''' Field 200: 199 \ 30 = 6 and 199 Mod 30 = 19.
    ''' </summary>
    Private Sub PictureBoxField200_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField200.MouseEnter
        script.ShowUnitInfo(6, 19)
    End Sub

    ''' <summary>
    ''' 201 - 181 = 20.
    ''' </summary>
    Private Sub PictureBoxField201_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField201.MouseEnter
        script.ShowUnitInfo(6, 20)
    End Sub

    ''' <summary>
    ''' Column 21, since 201 Mod 30 = 21.
    ''' </summary>
    Private Sub PictureBoxField202_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField202.MouseEnter
        script.ShowUnitInfo(6, 21)
    End Sub

    ''' <summary>
    ''' 203 - 181 = 22. Adding 30 gives 233, the other base square, which sits in this column.
    ''' </summary>
    Private Sub PictureBoxField203_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField203.MouseEnter
        script.ShowUnitInfo(6, 22)
    End Sub

    ''' <summary>
    ''' Field 204 gives 203, and 203 Mod 30 = 23.
    ''' </summary>
    Private Sub PictureBoxField204_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField204.MouseEnter
        script.ShowUnitInfo(6, 23)
    End Sub

    ''' <summary>
    ''' 205 - 181 = 24.
    ''' </summary>
    Private Sub PictureBoxField205_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField205.MouseEnter
        script.ShowUnitInfo(6, 24)
    End Sub

    ''' <summary>
    ''' Column 25: 205 Mod 30 = 25.
    ''' </summary>
    Private Sub PictureBoxField206_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField206.MouseEnter
        script.ShowUnitInfo(6, 25)
    End Sub

    ''' <summary>
    ''' 207 - 181 = 26.
    ''' </summary>
    Private Sub PictureBoxField207_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField207.MouseEnter
        script.ShowUnitInfo(6, 26)
    End Sub

    ''' <summary>
    ''' Field 208: 207 Mod 30 = 27.
    ''' </summary>
    Private Sub PictureBoxField208_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField208.MouseEnter
        script.ShowUnitInfo(6, 27)
    End Sub

    ''' <summary>
    ''' 209 - 181 = 28.
    ''' </summary>
    Private Sub PictureBoxField209_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField209.MouseEnter
        script.ShowUnitInfo(6, 28)
    End Sub

    ''' <summary>
    ''' Field 210 ends row 6 at column 29, since 209 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField210_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField210.MouseEnter
        script.ShowUnitInfo(6, 29)
    End Sub

    ''' <summary>
    ''' Row 7 starts at field 211, since 7 * 30 + 1 = 211. This row contains the two squares that
    ''' also report base information.
    ''' </summary>
    Private Sub PictureBoxField211_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField211.MouseEnter
        ' Field 211 gives 210, and 210 \ 30 = 7 with no remainder. Unlike fields 218 and 233 later
        ' in this row, this square makes only the unit call.
        script.ShowUnitInfo(7, 0)
    End Sub

    ''' <summary>
    ''' Field 212: 211 \ 30 = 7 and 211 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField212_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField212.MouseEnter
        script.ShowUnitInfo(7, 1)
    End Sub

    ''' <summary>
    ''' 213 - 211 = 2.
    ''' </summary>
    Private Sub PictureBoxField213_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField213.MouseEnter
        script.ShowUnitInfo(7, 2)
    End Sub

    ''' <summary>
    ''' Column 3: 213 Mod 30 = 3.
    ''' </summary>
    Private Sub PictureBoxField214_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField214.MouseEnter
        script.ShowUnitInfo(7, 3)
    End Sub

    ''' <summary>
    ''' 215 - 211 = 4.
    ''' </summary>
    Private Sub PictureBoxField215_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField215.MouseEnter
        script.ShowUnitInfo(7, 4)
    End Sub

    ''' <summary>
    ''' Field 216 gives 215, and 215 Mod 30 = 5.
    ''' </summary>
    Private Sub PictureBoxField216_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField216.MouseEnter
        script.ShowUnitInfo(7, 5)
    End Sub

    ''' <summary>
    ''' 217 - 211 = 6, one column before the first base square at field 218, so only the unit call
    ''' is made here.
    ''' </summary>
    Private Sub PictureBoxField217_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField217.MouseEnter
        script.ShowUnitInfo(7, 6)
    End Sub

    ''' <summary>
    ''' Field 218 is one of the two base squares, because 7 * 30 + 7 + 1 = 218. Unlike an ordinary
    ''' square, its handler makes two calls.
    ''' </summary>
    Private Sub PictureBoxField218_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField218.MouseEnter
        ' The unit call is still made on the base square, so a unit standing on the base is
        ' reported just as it is on any other square.
        script.ShowUnitInfo(7, 7)
        ' Base information is requested with the same row and column as the unit call. If the base
        ' is ever placed elsewhere, this call has to move to the handler whose field number
        ' matches the new square. The row and column also have to be changed, because nothing ties
        ' them to the control.
        script.ShowBaseInfo(7, 7)
    End Sub

    ''' <summary>
    ''' Field 219: 218 Mod 30 = 8, one column past the base square, and the handler is back to a
    ''' single call.
    ''' </summary>
    Private Sub PictureBoxField219_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField219.MouseEnter
        script.ShowUnitInfo(7, 8)
    End Sub

    ''' <summary>
    ''' 220 - 211 = 9.
    ''' </summary>
    Private Sub PictureBoxField220_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField220.MouseEnter
        script.ShowUnitInfo(7, 9)
    End Sub

    ''' <summary>
    ''' Column 10: 220 Mod 30 = 10.
    ''' </summary>
    Private Sub PictureBoxField221_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField221.MouseEnter
        script.ShowUnitInfo(7, 10)
    End Sub

    ''' <summary>
    ''' 222 - 211 = 11.
    ''' </summary>
    Private Sub PictureBoxField222_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField222.MouseEnter
        script.ShowUnitInfo(7, 11)
    End Sub

    ''' <summary>
    ''' Field 223 gives 222, and 222 Mod 30 = 12.
    ''' </summary>
    Private Sub PictureBoxField223_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField223.MouseEnter
        script.ShowUnitInfo(7, 12)
    End Sub

    ''' <summary>
    ''' 224 - 211 = 13.
    ''' </summary>
    Private Sub PictureBoxField224_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField224.MouseEnter
        script.ShowUnitInfo(7, 13)
    End Sub

    ''' <summary>
    ''' Column 14 because 224 Mod 30 = 14.
    ''' </summary>
    Private Sub PictureBoxField225_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField225.MouseEnter
        script.ShowUnitInfo(7, 14)
    End Sub

    ''' <summary>
    ''' 226 - 211 = 15.
    ''' </summary>
    Private Sub PictureBoxField226_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField226.MouseEnter
        script.ShowUnitInfo(7, 15)
    End Sub

    ''' <summary>
    ''' Field 227: 226 Mod 30 = 16.
    ''' </summary>
    Private Sub PictureBoxField227_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField227.MouseEnter
        script.ShowUnitInfo(7, 16)
    End Sub

    ''' <summary>
    ''' 228 - 211 = 17.
    ''' </summary>
    Private Sub PictureBoxField228_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField228.MouseEnter
        script.ShowUnitInfo(7, 17)
    End Sub

    ''' <summary>
    ''' Column 18: 228 Mod 30 = 18.
    ''' </summary>
    Private Sub PictureBoxField229_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField229.MouseEnter
        script.ShowUnitInfo(7, 18)
    End Sub

    ''' <summary>
    ''' 230 - 211 = 19.
    ''' </summary>
    Private Sub PictureBoxField230_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField230.MouseEnter
        script.ShowUnitInfo(7, 19)
    End Sub

    ''' <summary>
    ''' Field 231 gives 230, and 230 Mod 30 = 20.
    ''' </summary>
    Private Sub PictureBoxField231_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField231.MouseEnter
        script.ShowUnitInfo(7, 20)
    End Sub

    ''' <summary>
    ''' 232 - 211 = 21, the column just before the second base square at field 233.
    ''' </summary>
    Private Sub PictureBoxField232_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField232.MouseEnter
        script.ShowUnitInfo(7, 21)
    End Sub

    ''' <summary>
    ''' Field 233 is the second base square, because 7 * 30 + 22 + 1 = 233. It sits in the same row
    ''' as the first. Column 22 is 7 squares from the right edge (29 - 22 = 7), just as column 7 is
    ''' 7 squares from the left edge.
    ''' </summary>
    Private Sub PictureBoxField233_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField233.MouseEnter
        ' As on the other base square, the unit is reported first and the base second, and both
        ' calls use the same coordinates.
        script.ShowUnitInfo(7, 22)
        ' Column 22 check: field 233 gives 232, and 232 \ 30 = 7 with 232 Mod 30 = 22, which
        ' matches the control named in the Handles clause.
        script.ShowBaseInfo(7, 22)
    End Sub

    ''' <summary>
    ''' Field 234: 233 Mod 30 = 23, the first single-call square after the second base square.
    ''' </summary>
    Private Sub PictureBoxField234_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField234.MouseEnter
        script.ShowUnitInfo(7, 23)
    End Sub

    ''' <summary>
    ''' 235 - 211 = 24.
    ''' </summary>
    Private Sub PictureBoxField235_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField235.MouseEnter
        script.ShowUnitInfo(7, 24)
    End Sub

    ''' <summary>
    ''' Column 25: 235 Mod 30 = 25.
    ''' </summary>
    Private Sub PictureBoxField236_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField236.MouseEnter
        script.ShowUnitInfo(7, 25)
    End Sub

    ''' <summary>
    ''' 237 - 211 = 26.
    ''' </summary>
    Private Sub PictureBoxField237_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField237.MouseEnter
        script.ShowUnitInfo(7, 26)
    End Sub

    ''' <summary>
    ''' Field 238 gives 237, and 237 Mod 30 = 27.
    ''' </summary>
    Private Sub PictureBoxField238_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField238.MouseEnter
        script.ShowUnitInfo(7, 27)
    End Sub

    ''' <summary>
    ''' 239 - 211 = 28.
    ''' </summary>
    Private Sub PictureBoxField239_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField239.MouseEnter
        script.ShowUnitInfo(7, 28)
    End Sub

    ''' <summary>
    ''' Field 240 ends row 7: 239 \ 30 = 7 and 239 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField240_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField240.MouseEnter
        script.ShowUnitInfo(7, 29)
    End Sub

    ''' <summary>
    ''' Row 8 starts at field 241, since 8 * 30 + 1 = 241.
    ''' </summary>
    Private Sub PictureBoxField241_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField241.MouseEnter
        ' Field 241 gives 240, and 240 \ 30 = 8 with remainder 0. Row 8 holds no base square, so
        ' each handler in it makes only the unit call.
        script.ShowUnitInfo(8, 0)
    End Sub

    ''' <summary>
    ''' Field 242: 241 \ 30 = 8 and 241 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField242_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField242.MouseEnter
        script.ShowUnitInfo(8, 1)
    End Sub

    ''' <summary>
    ''' 243 - 241 = 2.
    ''' </summary>
    Private Sub PictureBoxField243_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField243.MouseEnter
        script.ShowUnitInfo(8, 2)
    End Sub

    ''' <summary>
    ''' Column 3: 243 Mod 30 = 3.
    ''' </summary>
    Private Sub PictureBoxField244_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField244.MouseEnter
        script.ShowUnitInfo(8, 3)
    End Sub

    ''' <summary>
    ''' 245 - 241 = 4.
    ''' </summary>
    Private Sub PictureBoxField245_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField245.MouseEnter
        script.ShowUnitInfo(8, 4)
    End Sub

    ''' <summary>
    ''' Field 246 gives 245, and 245 Mod 30 = 5.
    ''' </summary>
    Private Sub PictureBoxField246_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField246.MouseEnter
        script.ShowUnitInfo(8, 5)
    End Sub

    ''' <summary>
    ''' 247 - 241 = 6.
    ''' </summary>
    Private Sub PictureBoxField247_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField247.MouseEnter
        script.ShowUnitInfo(8, 6)
    End Sub

    ''' <summary>
    ''' 248 - 241 = 7. Field 218 sits thirty numbers earlier in the same column, but this square is
    ''' not a base square and makes one call.
    ''' </summary>
    Private Sub PictureBoxField248_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField248.MouseEnter
        script.ShowUnitInfo(8, 7)
    End Sub

    ''' <summary>
    ''' Field 249 is (8, 8): 248 \ 30 = 8 and 248 Mod 30 = 8.
    ''' </summary>
    Private Sub PictureBoxField249_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField249.MouseEnter
        script.ShowUnitInfo(8, 8)
    End Sub

    ''' <summary>
    ''' 250 - 241 = 9.
    ''' </summary>
    Private Sub PictureBoxField250_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField250.MouseEnter
        script.ShowUnitInfo(8, 9)
    End Sub

    ''' <summary>
    ''' Column 10: 250 Mod 30 = 10.
    ''' </summary>
    Private Sub PictureBoxField251_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField251.MouseEnter
        script.ShowUnitInfo(8, 10)
    End Sub

    ''' <summary>
    ''' 252 - 241 = 11.
    ''' </summary>
    Private Sub PictureBoxField252_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField252.MouseEnter
        script.ShowUnitInfo(8, 11)
    End Sub

    ''' <summary>
    ''' Field 253: 252 Mod 30 = 12.
    ''' </summary>
    Private Sub PictureBoxField253_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField253.MouseEnter
        script.ShowUnitInfo(8, 12)
    End Sub

    ''' <summary>
    ''' 254 - 241 = 13.
    ''' </summary>
    Private Sub PictureBoxField254_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField254.MouseEnter
        script.ShowUnitInfo(8, 13)
    End Sub

    ''' <summary>
    ''' Column 14 because 254 Mod 30 = 14.
    ''' </summary>
    Private Sub PictureBoxField255_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField255.MouseEnter
        script.ShowUnitInfo(8, 14)
    End Sub

    ''' <summary>
    ''' 256 - 241 = 15.
    ''' </summary>
    Private Sub PictureBoxField256_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField256.MouseEnter
        script.ShowUnitInfo(8, 15)
    End Sub

    ''' <summary>
    ''' Field 257 gives 256, and 256 Mod 30 = 16.
    ''' </summary>
    Private Sub PictureBoxField257_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField257.MouseEnter
        script.ShowUnitInfo(8, 16)
    End Sub

    ''' <summary>
    ''' 258 - 241 = 17.
    ''' </summary>
    Private Sub PictureBoxField258_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField258.MouseEnter
        script.ShowUnitInfo(8, 17)
    End Sub

    ''' <summary>
    ''' Column 18: 258 Mod 30 = 18.
    ''' </summary>
    Private Sub PictureBoxField259_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField259.MouseEnter
        script.ShowUnitInfo(8, 18)
    End Sub

    ''' <summary>
    ''' 260 - 241 = 19.
    ''' </summary>
    Private Sub PictureBoxField260_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField260.MouseEnter
        script.ShowUnitInfo(8, 19)
    End Sub

    ''' <summary>
    ''' Field 261: 260 \ 30 = 8 and 260 Mod 30 = 20.
    ''' </summary>
    Private Sub PictureBoxField261_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField261.MouseEnter
        script.ShowUnitInfo(8, 20)
    End Sub

    ''' <summary>
    ''' 262 - 241 = 21.
    ''' </summary>
    Private Sub PictureBoxField262_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField262.MouseEnter
        script.ShowUnitInfo(8, 21)
    End Sub

    ''' <summary>
    ''' 263 - 241 = 22. Thirty numbers back is base field 233, but this handler makes only the unit
    ''' call.
    ''' </summary>
    Private Sub PictureBoxField263_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField263.MouseEnter
        script.ShowUnitInfo(8, 22)
    End Sub

    ''' <summary>
    ''' Field 264 gives 263, and 263 Mod 30 = 23.
    ''' </summary>
    Private Sub PictureBoxField264_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField264.MouseEnter
        script.ShowUnitInfo(8, 23)
    End Sub

    ''' <summary>
    ''' 265 - 241 = 24.
    ''' </summary>
    Private Sub PictureBoxField265_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField265.MouseEnter
        script.ShowUnitInfo(8, 24)
    End Sub

    ''' <summary>
    ''' Column 25: 265 Mod 30 = 25.
    ''' </summary>
    Private Sub PictureBoxField266_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField266.MouseEnter
        script.ShowUnitInfo(8, 25)
    End Sub

    ''' <summary>
    ''' 267 - 241 = 26.
    ''' </summary>
    Private Sub PictureBoxField267_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField267.MouseEnter
        script.ShowUnitInfo(8, 26)
    End Sub

    ''' <summary>
    ''' Field 268: 267 Mod 30 = 27.
    ''' </summary>
    Private Sub PictureBoxField268_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField268.MouseEnter
        script.ShowUnitInfo(8, 27)
    End Sub

    ''' <summary>
    ''' 269 - 241 = 28.
    ''' </summary>
    Private Sub PictureBoxField269_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField269.MouseEnter
        script.ShowUnitInfo(8, 28)
    End Sub

    ''' <summary>
    ''' Field 270 ends row 8 at column 29, because 269 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField270_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField270.MouseEnter
        script.ShowUnitInfo(8, 29)
    End Sub

    ''' <summary>
    ''' Row 9 starts at field 271, since 9 * 30 + 1 = 271. The handlers here stop at column 6, field
    ''' 277 (9 * 30 + 6 + 1).
    ''' </summary>
    Private Sub PictureBoxField271_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField271.MouseEnter
        ' Field 271 gives 270, and 270 \ 30 = 9 with remainder 0, so the column restarts at 0.
        script.ShowUnitInfo(9, 0)
    End Sub

    ''' <summary>
    ''' Field 272: 271 \ 30 = 9 and 271 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField272_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField272.MouseEnter
        script.ShowUnitInfo(9, 1)
    End Sub

    ''' <summary>
    ''' 273 - 271 = 2.
    ''' </summary>
    Private Sub PictureBoxField273_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField273.MouseEnter
        script.ShowUnitInfo(9, 2)
    End Sub

    ''' <summary>
    ''' Column 3: 273 Mod 30 = 3.
    ''' </summary>
    Private Sub PictureBoxField274_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField274.MouseEnter
        script.ShowUnitInfo(9, 3)
    End Sub

    ''' <summary>
    ''' 275 - 271 = 4.
    ''' </summary>
    Private Sub PictureBoxField275_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField275.MouseEnter
        script.ShowUnitInfo(9, 4)
    End Sub

    ''' <summary>
    ''' Field 276 gives 275, and 275 Mod 30 = 5.
    ''' </summary>
    Private Sub PictureBoxField276_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField276.MouseEnter
        script.ShowUnitInfo(9, 5)
    End Sub

    ''' <summary>
    ''' Field 277 gives 276, and 276 \ 30 = 9 with 276 Mod 30 = 6. This is the highest field number
    ''' handled in this region.
    ''' </summary>
    Private Sub PictureBoxField277_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField277.MouseEnter
        script.ShowUnitInfo(9, 6)
    End Sub

#End Region

End Class
