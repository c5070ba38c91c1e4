' Turns clicks on a grid of picture cells into calls on the shared script object. Each handler
' passes one fixed (row, column) pair. The handlers run from row 27, column 0 through row 35,
' column 27, with one handler for each field number from 811 to 1078, 268 in all. Every full row
' uses columns 0 to 29. Each cell is wired to its pair only by the Handles clause and the literals
' in its handler, so that link can be changed only in these declarations. The handlers share no
' state other than script, keep nothing between clicks and need no order of calls, so the effect
' of a click depends only on the pair script.Action receives.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler in this file maps one picture cell to a fixed (row, column) pair, with row
    ''' first. A field's number follows row × 30 + column + 1, so PictureBoxField811 is 27 × 30 + 0
    ''' + 1 = 811. Renaming a cell or moving its Handles clause without updating the pair sends
    ''' clicks to the wrong square.
    ''' </summary>
    Private Sub PictureBoxField811_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField811.Click
        ' The coordinates are literals, and nothing here reads sender or e to find the clicked
        ' cell. If the field is ever resized or renumbered, every pair in this file has to be
        ' edited by hand to match the row × 30 + column + 1 rule.
        script.Action(27, 0)
    End Sub

    ''' <summary>
    ''' Within a row, each next field number adds one to the column. Here 812 = 27 × 30 + 1 + 1,
    ''' giving (27, 1).
    ''' </summary>
    Private Sub PictureBoxField812_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField812.Click
        ' The name also yields the pair in reverse: (812 − 1) \ 30 = 27 and (812 − 1) Mod 30 = 1.
        script.Action(27, 1)
    End Sub

    ''' <summary>
    ''' Handles requires PictureBoxField813 to be a WithEvents member of FormGame, and this method
    ''' stops compiling if that member is renamed without the clause.
    ''' </summary>
    Private Sub PictureBoxField813_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField813.Click
        ' Field 813 is two past the row's first field, 811, so the column is 2.
        script.Action(27, 2)
    End Sub

    Private Sub PictureBoxField814_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField814.Click
        ' 814 − 811 = 3, and the row stays 27 until field 841.
        script.Action(27, 3)
    End Sub

    Private Sub PictureBoxField815_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField815.Click
        ' (815 − 1) Mod 30 = 4 gives the column, and 814 \ 30 = 27 gives the row.
        script.Action(27, 4)
    End Sub

    ''' <summary>
    ''' The handler is Private, so code outside FormGame cannot call it directly, and clicks reach
    ''' it only through Handles.
    ''' </summary>
    Private Sub PictureBoxField816_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField816.Click
        ' 816 − 811 = 5, so the pair is (27, 5).
        script.Action(27, 5)
    End Sub

    Private Sub PictureBoxField817_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField817.Click
        ' 817 − 1 = 816 = 27 × 30 + 6, giving (27, 6).
        script.Action(27, 6)
    End Sub

    Private Sub PictureBoxField818_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField818.Click
        ' Column 7 for field 818; repeating column 6 here would send two different cells the same
        ' pair.
        script.Action(27, 7)
    End Sub

    Private Sub PictureBoxField819_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField819.Click
        ' (819 − 1) \ 30 = 27 with remainder 8.
        script.Action(27, 8)
    End Sub

    Private Sub PictureBoxField820_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField820.Click
        ' 820 is not a multiple of 30, so it is not a row end even though it ends in zero; it maps
        ' to column 9.
        script.Action(27, 9)
    End Sub

    Private Sub PictureBoxField821_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField821.Click
        ' 821 − 811 = 10, and two-digit columns follow the same rule.
        script.Action(27, 10)
    End Sub

    Private Sub PictureBoxField822_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField822.Click
        ' 822 − 1 = 821 = 810 + 11, so the column is 11.
        script.Action(27, 11)
    End Sub

    Private Sub PictureBoxField823_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField823.Click
        ' (823 − 1) Mod 30 = 12.
        script.Action(27, 12)
    End Sub

    Private Sub PictureBoxField824_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField824.Click
        ' 824 − 811 = 13.
        script.Action(27, 13)
    End Sub

    Private Sub PictureBoxField825_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField825.Click
        ' 825 = 27 × 30 + 14 + 1, so the column is 14.
        script.Action(27, 14)
    End Sub

    Private Sub PictureBoxField826_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField826.Click
        ' 826 − 811 = 15, halfway through the 30 columns of row 27.
        script.Action(27, 15)
    End Sub

    Private Sub PictureBoxField827_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField827.Click
        ' 826 Mod 30 = 16 gives the column for field 827.
        script.Action(27, 16)
    End Sub

    Private Sub PictureBoxField828_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField828.Click
        ' 828 − 811 = 17.
        script.Action(27, 17)
    End Sub

    Private Sub PictureBoxField829_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField829.Click
        ' (829 − 1) Mod 30 = 18, and the row is unchanged at 27.
        script.Action(27, 18)
    End Sub

    Private Sub PictureBoxField830_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField830.Click
        ' Field 830 is mid-row at column 19, because 830 is not a multiple of 30.
        script.Action(27, 19)
    End Sub

    Private Sub PictureBoxField831_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField831.Click
        ' 831 − 811 = 20.
        script.Action(27, 20)
    End Sub

    Private Sub PictureBoxField832_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField832.Click
        ' 832 − 1 = 831 = 27 × 30 + 21.
        script.Action(27, 21)
    End Sub

    Private Sub PictureBoxField833_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField833.Click
        ' 833 − 811 = 22.
        script.Action(27, 22)
    End Sub

    Private Sub PictureBoxField834_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField834.Click
        ' (834 − 1) Mod 30 = 23.
        script.Action(27, 23)
    End Sub

    Private Sub PictureBoxField835_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField835.Click
        ' 835 − 811 = 24.
        script.Action(27, 24)
    End Sub

    Private Sub PictureBoxField836_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField836.Click
        ' 836 − 811 = 25, four columns before this row ends.
        script.Action(27, 25)
    End Sub

    Private Sub PictureBoxField837_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField837.Click
        ' 837 − 811 = 26.
        script.Action(27, 26)
    End Sub

    Private Sub PictureBoxField838_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField838.Click
        ' Field 838 gives matching row and column only because 838 − 811 = 27 lands on the row's
        ' own number.
        script.Action(27, 27)
    End Sub

    Private Sub PictureBoxField839_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField839.Click
        ' 839 − 811 = 28, one column before the last.
        script.Action(27, 28)
    End Sub

    ''' <summary>
    ''' This is the last column of row 27: 840 = 27 × 30 + 29 + 1. Columns run from 0 to 29, so 30
    ''' cells make a row.
    ''' </summary>
    Private Sub PictureBoxField840_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField840.Click
        ' Column 29 is the highest column any handler in this file passes.
        script.Action(27, 29)
    End Sub

    ''' <summary>
    ''' Field 841 wraps to the start of row 28: 841 = 28 × 30 + 0 + 1. The column resets to 0 here
    ''' instead of continuing to 30.
    ''' </summary>
    Private Sub PictureBoxField841_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField841.Click
        ' The change to row 28 comes only from this literal, since no handler carries a counter
        ' from one click to the next.
        script.Action(28, 0)
    End Sub

    ''' <summary>
    ''' Every handler keeps the same two-argument event signature, which Handles requires for a
    ''' Click event.
    ''' </summary>
    Private Sub PictureBoxField842_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField842.Click
        ' 842 − 841 = 1.
        script.Action(28, 1)
    End Sub

    Private Sub PictureBoxField843_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField843.Click
        ' (843 − 1) \ 30 = 28 with remainder 2.
        script.Action(28, 2)
    End Sub

    Private Sub PictureBoxField844_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField844.Click
        ' 844 − 841 = 3.
        script.Action(28, 3)
    End Sub

    Private Sub PictureBoxField845_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField845.Click
        ' 845 = 28 × 30 + 4 + 1.
        script.Action(28, 4)
    End Sub

    Private Sub PictureBoxField846_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField846.Click
        ' 846 − 841 = 5.
        script.Action(28, 5)
    End Sub

    Private Sub PictureBoxField847_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField847.Click
        ' (847 − 1) Mod 30 = 6.
        script.Action(28, 6)
    End Sub

    Private Sub PictureBoxField848_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField848.Click
        ' 848 − 841 = 7.
        script.Action(28, 7)
    End Sub

    Private Sub PictureBoxField849_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField849.Click
        ' 849 − 841 = 8.
        script.Action(28, 8)
    End Sub

    Private Sub PictureBoxField850_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField850.Click
        ' 850 is not a multiple of 30, so it maps to column 9, not to a row end.
        script.Action(28, 9)
    End Sub

    Private Sub PictureBoxField851_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField851.Click
        ' 851 − 841 = 10.
        script.Action(28, 10)
    End Sub

    Private Sub PictureBoxField852_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField852.Click
        ' (852 − 1) Mod 30 = 11.
        script.Action(28, 11)
    End Sub

    Private Sub PictureBoxField853_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField853.Click
        ' 853 − 841 = 12.
        script.Action(28, 12)
    End Sub

    Private Sub PictureBoxField854_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField854.Click
        ' 854 − 841 = 13.
        script.Action(28, 13)
    End Sub

    Private Sub PictureBoxField855_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField855.Click
        ' 855 = 840 + 14 + 1.
        script.Action(28, 14)
    End Sub

    Private Sub PictureBoxField856_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField856.Click
        ' 856 − 841 = 15, the middle of row 28.
        script.Action(28, 15)
    End Sub

    Private Sub PictureBoxField857_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField857.Click
        ' (857 − 1) \ 30 = 28 with remainder 16.
        script.Action(28, 16)
    End Sub

    Private Sub PictureBoxField858_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField858.Click
        ' 858 − 841 = 17.
        script.Action(28, 17)
    End Sub

    Private Sub PictureBoxField859_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField859.Click
        ' 859 − 841 = 18.
        script.Action(28, 18)
    End Sub

    Private Sub PictureBoxField860_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField860.Click
        ' 860 − 841 = 19.
        script.Action(28, 19)
    End Sub

    Private Sub PictureBoxField861_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField861.Click
        ' (861 − 1) Mod 30 = 20.
        script.Action(28, 20)
    End Sub

    Private Sub PictureBoxField862_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField862.Click
        ' 862 − 841 = 21.
        script.Action(28, 21)
    End Sub

    Private Sub PictureBoxField863_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField863.Click
        ' 863 − 841 = 22.
        script.Action(28, 22)
    End Sub

    Private Sub PictureBoxField864_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField864.Click
        ' 864 = 28 × 30 + 23 + 1.
        script.Action(28, 23)
    End Sub

    Private Sub PictureBoxField865_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField865.Click
        ' 865 − 841 = 24.
        script.Action(28, 24)
    End Sub

    Private Sub PictureBoxField866_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField866.Click
        ' 866 − 841 = 25.
        script.Action(28, 25)
    End Sub

    Private Sub PictureBoxField867_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField867.Click
        ' (867 − 1) Mod 30 = 26.
        script.Action(28, 26)
    End Sub

    Private Sub PictureBoxField868_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField868.Click
        ' 868 − 841 = 27.
        script.Action(28, 27)
    End Sub

    Private Sub PictureBoxField869_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField869.Click
        ' 869 − 841 = 28.
        script.Action(28, 28)
    End Sub

    ''' <summary>
    ''' This closes row 28 at column 29: 870 = 28 × 30 + 29 + 1.
    ''' </summary>
    Private Sub PictureBoxField870_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField870.Click
        ' 870 is a multiple of 30 (29 × 30), which is why it lands on the last column, 29, of row
        ' 28 and not of row 29.
        script.Action(28, 29)
    End Sub

    ''' <summary>
    ''' Row 29 begins at field 871 = 29 × 30 + 0 + 1, so the pair is (29, 0).
    ''' </summary>
    Private Sub PictureBoxField871_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField871.Click
        ' The row literal rises by one for the second time here; 871 − 1 = 870 = 29 × 30 exactly,
        ' so the column is 0.
        script.Action(29, 0)
    End Sub

    ''' <summary>
    ''' Like every handler here, it ignores sender, so wiring a second control to this method would
    ''' give both controls the pair (29, 1).
    ''' </summary>
    Private Sub PictureBoxField872_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField872.Click
        ' 872 − 871 = 1.
        script.Action(29, 1)
    End Sub

    Private Sub PictureBoxField873_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField873.Click
        ' (873 − 1) Mod 30 = 2.
        script.Action(29, 2)
    End Sub

    Private Sub PictureBoxField874_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField874.Click
        ' 874 − 871 = 3.
        script.Action(29, 3)
    End Sub

    Private Sub PictureBoxField875_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField875.Click
        ' 875 − 871 = 4.
        script.Action(29, 4)
    End Sub

    Private Sub PictureBoxField876_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField876.Click
        ' 876 = 29 × 30 + 5 + 1.
        script.Action(29, 5)
    End Sub

    Private Sub PictureBoxField877_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField877.Click
        ' 877 − 871 = 6.
        script.Action(29, 6)
    End Sub

    Private Sub PictureBoxField878_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField878.Click
        ' (878 − 1) \ 30 = 29 with remainder 7.
        script.Action(29, 7)
    End Sub

    Private Sub PictureBoxField879_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField879.Click
        ' 879 − 871 = 8.
        script.Action(29, 8)
    End Sub

    Private Sub PictureBoxField880_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField880.Click
        ' 880 − 871 = 9, and it is not a multiple of 30, so it is mid-row.
        script.Action(29, 9)
    End Sub

    Private Sub PictureBoxField881_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField881.Click
        ' 881 − 871 = 10.
        script.Action(29, 10)
    End Sub

    Private Sub PictureBoxField882_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField882.Click
        ' (882 − 1) Mod 30 = 11.
        script.Action(29, 11)
    End Sub

    Private Sub PictureBoxField883_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField883.Click
        ' 883 − 871 = 12.
        script.Action(29, 12)
    End Sub

    Private Sub PictureBoxField884_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField884.Click
        ' 884 − 871 = 13.
        script.Action(29, 13)
    End Sub

    Private Sub PictureBoxField885_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField885.Click
        ' 885 = 870 + 14 + 1.
        script.Action(29, 14)
    End Sub

    Private Sub PictureBoxField886_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField886.Click
        ' 886 − 871 = 15.
        script.Action(29, 15)
    End Sub

    Private Sub PictureBoxField887_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField887.Click
        ' 887 − 871 = 16.
        script.Action(29, 16)
    End Sub

    Private Sub PictureBoxField888_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField888.Click
        ' (888 − 1) Mod 30 = 17.
        script.Action(29, 17)
    End Sub

    Private Sub PictureBoxField889_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField889.Click
        ' 889 − 871 = 18.
        script.Action(29, 18)
    End Sub

    Private Sub PictureBoxField890_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField890.Click
        ' 890 − 871 = 19.
        script.Action(29, 19)
    End Sub

    Private Sub PictureBoxField891_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField891.Click
        ' 891 − 871 = 20.
        script.Action(29, 20)
    End Sub

    Private Sub PictureBoxField892_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField892.Click
        ' (892 − 1) \ 30 = 29 with remainder 21.
        script.Action(29, 21)
    End Sub

    Private Sub PictureBoxField893_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField893.Click
        ' 893 − 871 = 22.
        script.Action(29, 22)
    End Sub

    Private Sub PictureBoxField894_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField894.Click
        ' 894 − 871 = 23.
        script.Action(29, 23)
    End Sub

    Private Sub PictureBoxField895_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField895.Click
        ' 895 = 29 × 30 + 24 + 1.
        script.Action(29, 24)
    End Sub

    Private Sub PictureBoxField896_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField896.Click
        ' 896 − 871 = 25.
        script.Action(29, 25)
    End Sub

    Private Sub PictureBoxField897_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField897.Click
        ' (897 − 1) Mod 30 = 26.
        script.Action(29, 26)
    End Sub

    Private Sub PictureBoxField898_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField898.Click
        ' 898 − 871 = 27.
        script.Action(29, 27)
    End Sub

    Private Sub PictureBoxField899_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField899.Click
        ' 899 − 871 = 28.
        script.Action(29, 28)
    End Sub

    ''' <summary>
    ''' Field 900 ends row 29: 29 × 30 + 29 + 1 = 900.
    ''' </summary>
    Private Sub PictureBoxField900_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField900.Click
        ' 899 = 29 × 30 + 29, so (900 − 1) Mod 30 = 29 and the row stays 29.
        script.Action(29, 29)
    End Sub

    ''' <summary>
    ''' Row 30 starts at field 901 = 30 × 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField901_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField901.Click
        ' Rows and columns are equal at 30 here only by coincidence; the row literal does not
        ' depend on the column count.
        script.Action(30, 0)
    End Sub

    ''' <summary>
    ''' Each of these methods holds one statement and returns nothing, so a click's effect is
    ''' entirely what script.Action does.
    ''' </summary>
    Private Sub PictureBoxField902_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField902.Click
        ' 902 − 901 = 1.
        script.Action(30, 1)
    End Sub

    Private Sub PictureBoxField903_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField903.Click
        ' (903 − 1) Mod 30 = 2.
        script.Action(30, 2)
    End Sub

    Private Sub PictureBoxField904_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField904.Click
        ' 904 − 901 = 3.
        script.Action(30, 3)
    End Sub

    Private Sub PictureBoxField905_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField905.Click
        ' 905 − 901 = 4.
        script.Action(30, 4)
    End Sub

    Private Sub PictureBoxField906_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField906.Click
        ' 906 = 30 × 30 + 5 + 1.
        script.Action(30, 5)
    End Sub

    Private Sub PictureBoxField907_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField907.Click
        ' 907 − 901 = 6.
        script.Action(30, 6)
    End Sub

    Private Sub PictureBoxField908_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField908.Click
        ' (908 − 1) \ 30 = 30 with remainder 7.
        script.Action(30, 7)
    End Sub

    Private Sub PictureBoxField909_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField909.Click
        ' 909 − 901 = 8.
        script.Action(30, 8)
    End Sub

    Private Sub PictureBoxField910_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField910.Click
        ' 910 − 901 = 9; 910 is not a multiple of 30.
        script.Action(30, 9)
    End Sub

    Private Sub PictureBoxField911_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField911.Click
        ' 911 − 901 = 10.
        script.Action(30, 10)
    End Sub

    Private Sub PictureBoxField912_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField912.Click
        ' (912 − 1) Mod 30 = 11.
        script.Action(30, 11)
    End Sub

    Private Sub PictureBoxField913_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField913.Click
        ' 913 − 901 = 12.
        script.Action(30, 12)
    End Sub

    Private Sub PictureBoxField914_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField914.Click
        ' 914 − 901 = 13.
        script.Action(30, 13)
    End Sub

    Private Sub PictureBoxField915_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField915.Click
        ' 915 = 900 + 14 + 1.
        script.Action(30, 14)
    End Sub

    Private Sub PictureBoxField916_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField916.Click
        ' 916 − 901 = 15, the middle of row 30.
        script.Action(30, 15)
    End Sub

    Private Sub PictureBoxField917_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField917.Click
        ' 917 − 901 = 16.
        script.Action(30, 16)
    End Sub

    Private Sub PictureBoxField918_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField918.Click
        ' (918 − 1) Mod 30 = 17.
        script.Action(30, 17)
    End Sub

    Private Sub PictureBoxField919_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField919.Click
        ' 919 − 901 = 18.
        script.Action(30, 18)
    End Sub

    Private Sub PictureBoxField920_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField920.Click
        ' 920 − 901 = 19.
        script.Action(30, 19)
    End Sub

    Private Sub PictureBoxField921_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField921.Click
        ' 921 − 901 = 20.
        script.Action(30, 20)
    End Sub

    Private Sub PictureBoxField922_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField922.Click
        ' (922 − 1) \ 30 = 30 with remainder 21.
        script.Action(30, 21)
    End Sub

    Private Sub PictureBoxField923_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField923.Click
        ' 923 − 901 = 22.
        script.Action(30, 22)
    End Sub

    Private Sub PictureBoxField924_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField924.Click
        ' 924 − 901 = 23.
        script.Action(30, 23)
    End Sub

    Private Sub PictureBoxField925_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField925.Click
        ' 925 = 30 × 30 + 24 + 1.
        script.Action(30, 24)
    End Sub

    Private Sub PictureBoxField926_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField926.Click
        ' 926 − 901 = 25.
        script.Action(30, 25)
    End Sub

    Private Sub PictureBoxField927_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField927.Click
        ' (927 − 1) Mod 30 = 26.
        script.Action(30, 26)
    End Sub

    Private Sub PictureBoxField928_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField928.Click
        ' 928 − 901 = 27.
        script.Action(30, 27)
    End Sub

    Private Sub PictureBoxField929_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField929.Click
        ' 929 − 901 = 28.
        script.Action(30, 28)
    End Sub

    ''' <summary>
    ''' Field 930 is the last cell of row 30: 30 × 30 + 29 + 1 = 930.
    ''' </summary>
    Private Sub PictureBoxField930_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField930.Click
        ' 930 = 31 × 30, a multiple of 30, so it closes row 30 rather than opening row 31.
        script.Action(30, 29)
    End Sub

    ''' <summary>
    ''' Row 31 starts at field 931 = 31 × 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField931_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField931.Click
        ' 931 − 1 = 930 divides evenly by 30, leaving column 0.
        script.Action(31, 0)
    End Sub

    ''' <summary>
    ''' Handles ties this method to one event only, Click, so other mouse events on the cell do not
    ''' reach script.Action through it.
    ''' </summary>
    Private Sub PictureBoxField932_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField932.Click
        ' 932 − 931 = 1.
        script.Action(31, 1)
    End Sub

    Private Sub PictureBoxField933_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField933.Click
        ' (933 − 1) Mod 30 = 2.
        script.Action(31, 2)
    End Sub

    Private Sub PictureBoxField934_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField934.Click
        ' 934 − 931 = 3.
        script.Action(31, 3)
    End Sub

    Private Sub PictureBoxField935_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField935.Click
        ' 935 − 931 = 4.
        script.Action(31, 4)
    End Sub

    Private Sub PictureBoxField936_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField936.Click
        ' 936 = 31 × 30 + 5 + 1.
        script.Action(31, 5)
    End Sub

    Private Sub PictureBoxField937_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField937.Click
        ' 937 − 931 = 6.
        script.Action(31, 6)
    End Sub

    Private Sub PictureBoxField938_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField938.Click
        ' (938 − 1) \ 30 = 31 with remainder 7.
        script.Action(31, 7)
    End Sub

    Private Sub PictureBoxField939_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField939.Click
        ' 939 − 931 = 8.
        script.Action(31, 8)
    End Sub

    Private Sub PictureBoxField940_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField940.Click
        ' 940 − 931 = 9.
        script.Action(31, 9)
    End Sub

    Private Sub PictureBoxField941_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField941.Click
        ' 941 − 931 = 10.
        script.Action(31, 10)
    End Sub

    Private Sub PictureBoxField942_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField942.Click
        ' (942 − 1) Mod 30 = 11.
        script.Action(31, 11)
    End Sub

    Private Sub PictureBoxField943_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField943.Click
        ' 943 − 931 = 12.
        script.Action(31, 12)
    End Sub

    Private Sub PictureBoxField944_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField944.Click
        ' 944 − 931 = 13.
        script.Action(31, 13)
    End Sub

    Private Sub PictureBoxField945_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField945.Click
        ' 945 = 930 + 14 + 1.
        script.Action(31, 14)
    End Sub

    Private Sub PictureBoxField946_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField946.Click
        ' 946 − 931 = 15.
        script.Action(31, 15)
    End Sub

    Private Sub PictureBoxField947_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField947.Click
        ' 947 − 931 = 16.
        script.Action(31, 16)
    End Sub

    Private Sub PictureBoxField948_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField948.Click
        ' (948 − 1) Mod 30 = 17.
        script.Action(31, 17)
    End Sub

    Private Sub PictureBoxField949_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField949.Click
        ' 949 − 931 = 18.
        script.Action(31, 18)
    End Sub

    Private Sub PictureBoxField950_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField950.Click
        ' 950 − 931 = 19; 950 is not a multiple of 30.
        script.Action(31, 19)
    End Sub

    Private Sub PictureBoxField951_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField951.Click
        ' 951 − 931 = 20.
        script.Action(31, 20)
    End Sub

    Private Sub PictureBoxField952_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField952.Click
        ' (952 − 1) \ 30 = 31 with remainder 21.
        script.Action(31, 21)
    End Sub

    Private Sub PictureBoxField953_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField953.Click
        ' 953 − 931 = 22.
        script.Action(31, 22)
    End Sub

    Private Sub PictureBoxField954_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField954.Click
        ' 954 − 931 = 23.
        script.Action(31, 23)
    End Sub

    Private Sub PictureBoxField955_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField955.Click
        ' 955 = 31 × 30 + 24 + 1.
        script.Action(31, 24)
    End Sub

    Private Sub PictureBoxField956_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField956.Click
        ' 956 − 931 = 25.
        script.Action(31, 25)
    End Sub

    Private Sub PictureBoxField957_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField957.Click
        ' (957 − 1) Mod 30 = 26.
        script.Action(31, 26)
    End Sub

    Private Sub PictureBoxField958_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField958.Click
        ' 958 − 931 = 27.
        script.Action(31, 27)
    End Sub

    Private Sub PictureBoxField959_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField959.Click
        ' 959 − 931 = 28.
        script.Action(31, 28)
    End Sub

    ''' <summary>
    ''' Field 960 closes row 31: 31 × 30 + 29 + 1 = 960.
    ''' </summary>
    Private Sub PictureBoxField960_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField960.Click
        ' 960 − 1 = 959 = 31 × 30 + 29, which keeps the row at 31.
        script.Action(31, 29)
    End Sub

    ''' <summary>
    ''' Row 32 starts at field 961 = 32 × 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField961_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField961.Click
        ' 961 − 1 = 960 = 32 × 30 with no remainder.
        script.Action(32, 0)
    End Sub

    ''' <summary>
    ''' As elsewhere, the method name repeats the field number, but only the Handles clause decides
    ''' which control calls it.
    ''' </summary>
    Private Sub PictureBoxField962_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField962.Click
        ' 962 − 961 = 1.
        script.Action(32, 1)
    End Sub

    Private Sub PictureBoxField963_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField963.Click
        ' (963 − 1) Mod 30 = 2.
        script.Action(32, 2)
    End Sub

    Private Sub PictureBoxField964_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField964.Click
        ' 964 − 961 = 3.
        script.Action(32, 3)
    End Sub

    Private Sub PictureBoxField965_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField965.Click
        ' 965 − 961 = 4.
        script.Action(32, 4)
    End Sub

    Private Sub PictureBoxField966_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField966.Click
        ' 966 = 32 × 30 + 5 + 1.
        script.Action(32, 5)
    End Sub

    Private Sub PictureBoxField967_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField967.Click
        ' 967 − 961 = 6.
        script.Action(32, 6)
    End Sub

    Private Sub PictureBoxField968_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField968.Click
        ' (968 − 1) \ 30 = 32 with remainder 7.
        script.Action(32, 7)
    End Sub

    Private Sub PictureBoxField969_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField969.Click
        ' 969 − 961 = 8.
        script.Action(32, 8)
    End Sub

    Private Sub PictureBoxField970_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField970.Click
        ' 970 − 961 = 9.
        script.Action(32, 9)
    End Sub

    Private Sub PictureBoxField971_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField971.Click
        ' 971 − 961 = 10.
        script.Action(32, 10)
    End Sub

    Private Sub PictureBoxField972_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField972.Click
        ' (972 − 1) Mod 30 = 11.
        script.Action(32, 11)
    End Sub

    Private Sub PictureBoxField973_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField973.Click
        ' 973 − 961 = 12.
        script.Action(32, 12)
    End Sub

    Private Sub PictureBoxField974_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField974.Click
        ' 974 − 961 = 13.
        script.Action(32, 13)
    End Sub

    Private Sub PictureBoxField975_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField975.Click
        ' 975 = 960 + 14 + 1.
        script.Action(32, 14)
    End Sub

    Private Sub PictureBoxField976_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField976.Click
        ' 976 − 961 = 15.
        script.Action(32, 15)
    End Sub

    Private Sub PictureBoxField977_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField977.Click
        ' 977 − 961 = 16.
        script.Action(32, 16)
    End Sub

    Private Sub PictureBoxField978_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField978.Click
        ' (978 − 1) Mod 30 = 17.
        script.Action(32, 17)
    End Sub

    Private Sub PictureBoxField979_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField979.Click
        ' 979 − 961 = 18.
        script.Action(32, 18)
    End Sub

    Private Sub PictureBoxField980_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField980.Click
        ' 980 − 961 = 19.
        script.Action(32, 19)
    End Sub

    Private Sub PictureBoxField981_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField981.Click
        ' 981 − 961 = 20.
        script.Action(32, 20)
    End Sub

    Private Sub PictureBoxField982_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField982.Click
        ' (982 − 1) \ 30 = 32 with remainder 21.
        script.Action(32, 21)
    End Sub

    Private Sub PictureBoxField983_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField983.Click
        ' 983 − 961 = 22.
        script.Action(32, 22)
    End Sub

    Private Sub PictureBoxField984_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField984.Click
        ' 984 − 961 = 23.
        script.Action(32, 23)
    End Sub

    Private Sub PictureBoxField985_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField985.Click
        ' 985 = 32 × 30 + 24 + 1.
        script.Action(32, 24)
    End Sub

    Private Sub PictureBoxField986_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField986.Click
        ' 986 − 961 = 25.
        script.Action(32, 25)
    End Sub

    Private Sub PictureBoxField987_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField987.Click
        ' (987 − 1) Mod 30 = 26.
        script.Action(32, 26)
    End Sub

    Private Sub PictureBoxField988_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField988.Click
        ' 988 − 961 = 27.
        script.Action(32, 27)
    End Sub

    Private Sub PictureBoxField989_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField989.Click
        ' 989 − 961 = 28.
        script.Action(32, 28)
    End Sub

    ''' <summary>
    ''' Field 990 is the end of row 32: 32 × 30 + 29 + 1 = 990.
    ''' </summary>
    Private Sub PictureBoxField990_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField990.Click
        ' 990 = 33 × 30, a multiple of 30, so it is the last column of row 32.
        script.Action(32, 29)
    End Sub

    ''' <summary>
    ''' Row 33 starts at field 991 = 33 × 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField991_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField991.Click
        ' 991 − 1 = 990 = 33 × 30, which leaves column 0.
        script.Action(33, 0)
    End Sub

    ''' <summary>
    ''' Field numbers and columns keep stepping by one together across the change from three to four
    ''' digits ahead.
    ''' </summary>
    Private Sub PictureBoxField992_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField992.Click
        ' 992 − 991 = 1.
        script.Action(33, 1)
    End Sub

    Private Sub PictureBoxField993_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField993.Click
        ' (993 − 1) Mod 30 = 2.
        script.Action(33, 2)
    End Sub

    Private Sub PictureBoxField994_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField994.Click
        ' 994 − 991 = 3.
        script.Action(33, 3)
    End Sub

    Private Sub PictureBoxField995_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField995.Click
        ' 995 − 991 = 4.
        script.Action(33, 4)
    End Sub

    Private Sub PictureBoxField996_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField996.Click
        ' 996 = 33 × 30 + 5 + 1.
        script.Action(33, 5)
    End Sub

    Private Sub PictureBoxField997_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField997.Click
        ' 997 − 991 = 6.
        script.Action(33, 6)
    End Sub

    Private Sub PictureBoxField998_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField998.Click
        ' (998 − 1) \ 30 = 33 with remainder 7.
        script.Action(33, 7)
    End Sub

    ''' <summary>
    ''' Field 999 is the last three-digit name. It sits at 33 × 30 + 8 + 1 = 999, which is (33, 8).
    ''' </summary>
    Private Sub PictureBoxField999_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField999.Click
        ' 999 − 991 = 8, so the row is unaffected by the name's last three-digit form.
        script.Action(33, 8)
    End Sub

    ''' <summary>
    ''' From here the field names have four digits. 1000 = 33 × 30 + 9 + 1 gives (33, 9). Sorted as
    ''' text, PictureBoxField1000 comes before PictureBoxField811, so list order in a designer or
    ''' editor is not grid order.
    ''' </summary>
    Private Sub PictureBoxField1000_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1000.Click
        ' 1000 − 991 = 9, so the column follows on from field 999 without a gap.
        script.Action(33, 9)
    End Sub

    ''' <summary>
    ''' A search for "PictureBoxField10" matches this handler and its neighbours but also 1000 to
    ''' 1078, so it cannot be used to find one cell.
    ''' </summary>
    Private Sub PictureBoxField1001_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1001.Click
        ' 1001 − 991 = 10.
        script.Action(33, 10)
    End Sub

    Private Sub PictureBoxField1002_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1002.Click
        ' (1002 − 1) Mod 30 = 11.
        script.Action(33, 11)
    End Sub

    Private Sub PictureBoxField1003_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1003.Click
        ' 1003 − 991 = 12.
        script.Action(33, 12)
    End Sub

    Private Sub PictureBoxField1004_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1004.Click
        ' 1004 − 991 = 13.
        script.Action(33, 13)
    End Sub

    Private Sub PictureBoxField1005_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1005.Click
        ' 1005 = 990 + 14 + 1.
        script.Action(33, 14)
    End Sub

    Private Sub PictureBoxField1006_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1006.Click
        ' 1006 − 991 = 15.
        script.Action(33, 15)
    End Sub

    Private Sub PictureBoxField1007_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1007.Click
        ' (1007 − 1) \ 30 = 33 with remainder 16.
        script.Action(33, 16)
    End Sub

    Private Sub PictureBoxField1008_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1008.Click
        ' 1008 − 991 = 17.
        script.Action(33, 17)
    End Sub

    Private Sub PictureBoxField1009_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1009.Click
        ' 1009 − 991 = 18.
        script.Action(33, 18)
    End Sub

    Private Sub PictureBoxField1010_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1010.Click
        ' 1010 − 991 = 19; 1010 is not a multiple of 30.
        script.Action(33, 19)
    End Sub

    Private Sub PictureBoxField1011_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1011.Click
        ' 1011 − 991 = 20.
        script.Action(33, 20)
    End Sub

    Private Sub PictureBoxField1012_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1012.Click
        ' (1012 − 1) Mod 30 = 21.
        script.Action(33, 21)
    End Sub

    Private Sub PictureBoxField1013_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1013.Click
        ' 1013 − 991 = 22.
        script.Action(33, 22)
    End Sub

    Private Sub PictureBoxField1014_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1014.Click
        ' 1014 − 991 = 23.
        script.Action(33, 23)
    End Sub

    Private Sub PictureBoxField1015_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1015.Click
        ' 1015 = 33 × 30 + 24 + 1.
        script.Action(33, 24)
    End Sub

    Private Sub PictureBoxField1016_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1016.Click
        ' 1016 − 991 = 25.
        script.Action(33, 25)
    End Sub

    Private Sub PictureBoxField1017_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1017.Click
        ' (1017 − 1) Mod 30 = 26.
        script.Action(33, 26)
    End Sub

    Private Sub PictureBoxField1018_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1018.Click
        ' 1018 − 991 = 27.
        script.Action(33, 27)
    End Sub

    Private Sub PictureBoxField1019_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1019.Click
        ' 1019 − 991 = 28.
        script.Action(33, 28)
    End Sub

    ''' <summary>
    ''' Field 1020 ends row 33: 33 × 30 + 29 + 1 = 1020.
    ''' </summary>
    Private Sub PictureBoxField1020_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1020.Click
        ' 1020 = 34 × 30, a multiple of 30, so it closes row 33.
        script.Action(33, 29)
    End Sub

    ''' <summary>
    ''' Row 34 starts at field 1021 = 34 × 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField1021_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1021.Click
        ' 1021 − 1 = 1020 = 34 × 30, leaving column 0.
        script.Action(34, 0)
    End Sub

    ''' <summary>
    ''' Control names here cannot be built from the pair by code, because each link is fixed at
    ''' compile time by Handles.
    ''' </summary>
    Private Sub PictureBoxField1022_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1022.Click
        ' 1022 − 1021 = 1.
        script.Action(34, 1)
    End Sub

    Private Sub PictureBoxField1023_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1023.Click
        ' (1023 − 1) Mod 30 = 2.
        script.Action(34, 2)
    End Sub

    Private Sub PictureBoxField1024_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1024.Click
        ' 1024 − 1021 = 3.
        script.Action(34, 3)
    End Sub

    Private Sub PictureBoxField1025_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1025.Click
        ' 1025 − 1021 = 4.
        script.Action(34, 4)
    End Sub

    Private Sub PictureBoxField1026_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1026.Click
        ' 1026 = 34 × 30 + 5 + 1.
        script.Action(34, 5)
    End Sub

    Private Sub PictureBoxField1027_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1027.Click
        ' 1027 − 1021 = 6.
        script.Action(34, 6)
    End Sub

    Private Sub PictureBoxField1028_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1028.Click
        ' (1028 − 1) \ 30 = 34 with remainder 7.
        script.Action(34, 7)
    End Sub

    Private Sub PictureBoxField1029_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1029.Click
        ' 1029 − 1021 = 8.
        script.Action(34, 8)
    End Sub

    Private Sub PictureBoxField1030_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1030.Click
        ' 1030 − 1021 = 9.
        script.Action(34, 9)
    End Sub

    Private Sub PictureBoxField1031_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1031.Click
        ' 1031 − 1021 = 10.
        script.Action(34, 10)
    End Sub

    Private Sub PictureBoxField1032_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1032.Click
        ' (1032 − 1) Mod 30 = 11.
        script.Action(34, 11)
    End Sub

    Private Sub PictureBoxField1033_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1033.Click
        ' 1033 − 1021 = 12.
        script.Action(34, 12)
    End Sub

    Private Sub PictureBoxField1034_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1034.Click
        ' 1034 − 1021 = 13.
        script.Action(34, 13)
    End Sub

    Private Sub PictureBoxField1035_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1035.Click
        ' 1035 = 1020 + 14 + 1.
        script.Action(34, 14)
    End Sub

    Private Sub PictureBoxField1036_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1036.Click
        ' 1036 − 1021 = 15.
        script.Action(34, 15)
    End Sub

    Private Sub PictureBoxField1037_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1037.Click
        ' 1037 − 1021 = 16.
        script.Action(34, 16)
    End Sub

    Private Sub PictureBoxField1038_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1038.Click
        ' (1038 − 1) Mod 30 = 17.
        script.Action(34, 17)
    End Sub

    Private Sub PictureBoxField1039_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1039.Click
        ' 1039 − 1021 = 18.
        script.Action(34, 18)
    End Sub

    Private Sub PictureBoxField1040_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1040.Click
        ' 1040 − 1021 = 19.
        script.Action(34, 19)
    End Sub

    Private Sub PictureBoxField1041_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1041.Click
        ' 1041 − 1021 = 20.
        script.Action(34, 20)
    End Sub

    Private Sub PictureBoxField1042_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1042.Click
        ' (1042 − 1) \ 30 = 34 with remainder 21.
        script.Action(34, 21)
    End Sub

    Private Sub PictureBoxField1043_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1043.Click
        ' 1043 − 1021 = 22.
        script.Action(34, 22)
    End Sub

    Private Sub PictureBoxField1044_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1044.Click
        ' 1044 − 1021 = 23.
        script.Action(34, 23)
    End Sub

    Private Sub PictureBoxField1045_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1045.Click
        ' 1045 = 34 × 30 + 24 + 1.
        script.Action(34, 24)
    End Sub

    Private Sub PictureBoxField1046_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1046.Click
        ' 1046 − 1021 = 25.
        script.Action(34, 25)
    End Sub

    Private Sub PictureBoxField1047_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1047.Click
        ' (1047 − 1) Mod 30 = 26.
        script.Action(34, 26)
    End Sub

    Private Sub PictureBoxField1048_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1048.Click
        ' 1048 − 1021 = 27.
        script.Action(34, 27)
    End Sub

    Private Sub PictureBoxField1049_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1049.Click
        ' 1049 − 1021 = 28.
        script.Action(34, 28)
    End Sub

    ''' <summary>
    ''' Field 1050 closes row 34: 34 × 30 + 29 + 1 = 1050.
    ''' </summary>
    Private Sub PictureBoxField1050_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1050.Click
        ' 1050 = 35 × 30, a multiple of 30, so it is column 29 of row 34.
        script.Action(34, 29)
    End Sub

    ''' <summary>
    ''' Row 35 starts at field 1051 = 35 × 30 + 0 + 1.
    ''' </summary>
    Private Sub PictureBoxField1051_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1051.Click
        ' 1051 − 1 = 1050 = 35 × 30, which leaves column 0 of the highest row used here.
        script.Action(35, 0)
    End Sub

    ''' <summary>
    ''' Row 35 is the largest row literal any handler in this file passes.
    ''' </summary>
    Private Sub PictureBoxField1052_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1052.Click
        ' 1052 − 1051 = 1.
        script.Action(35, 1)
    End Sub

    Private Sub PictureBoxField1053_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1053.Click
        ' (1053 − 1) Mod 30 = 2.
        script.Action(35, 2)
    End Sub

    Private Sub PictureBoxField1054_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1054.Click
        ' 1054 − 1051 = 3.
        script.Action(35, 3)
    End Sub

    Private Sub PictureBoxField1055_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1055.Click
        ' 1055 − 1051 = 4.
        script.Action(35, 4)
    End Sub

    Private Sub PictureBoxField1056_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1056.Click
        ' 1056 = 35 × 30 + 5 + 1.
        script.Action(35, 5)
    End Sub

    Private Sub PictureBoxField1057_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1057.Click
        ' 1057 − 1051 = 6.
        script.Action(35, 6)
    End Sub

    Private Sub PictureBoxField1058_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1058.Click
        ' (1058 − 1) \ 30 = 35 with remainder 7.
        script.Action(35, 7)
    End Sub

    Private Sub PictureBoxField1059_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1059.Click
        ' 1059 − 1051 = 8.
        script.Action(35, 8)
    End Sub

    Private Sub PictureBoxField1060_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1060.Click
        ' 1060 − 1051 = 9.
        script.Action(35, 9)
    End Sub

    Private Sub PictureBoxField1061_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1061.Click
        ' 1061 − 1051 = 10.
        script.Action(35, 10)
    End Sub

    Private Sub PictureBoxField1062_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1062.Click
        ' (1062 − 1) Mod 30 = 11.
        script.Action(35, 11)
    End Sub

    Private Sub PictureBoxField1063_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1063.Click
        ' 1063 − 1051 = 12.
        script.Action(35, 12)
    End Sub

    Private Sub PictureBoxField1064_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1064.Click
        ' 1064 − 1051 = 13.
        script.Action(35, 13)
    End Sub

    Private Sub PictureBoxField1065_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1065.Click
        ' 1065 = 1050 + 14 + 1.
        script.Action(35, 14)
    End Sub

    Private Sub PictureBoxField1066_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1066.Click
        ' 1066 − 1051 = 15.
        script.Action(35, 15)
    End Sub

    Private Sub PictureBoxField1067_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1067.Click
        ' 1067 − 1051 = 16.
        script.Action(35, 16)
    End Sub

    Private Sub PictureBoxField1068_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1068.Click
        ' (1068 − 1) Mod 30 = 17.
        script.Action(35, 17)
    End Sub

    Private Sub PictureBoxField1069_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1069.Click
        ' 1069 − 1051 = 18.
        script.Action(35, 18)
    End Sub

    Private Sub PictureBoxField1070_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1070.Click
        ' 1070 − 1051 = 19.
        script.Action(35, 19)
    End Sub

    Private Sub PictureBoxField1071_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1071.Click
        ' 1071 − 1051 = 20.
        script.Action(35, 20)
    End Sub

    Private Sub PictureBoxField1072_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1072.Click
        ' (1072 − 1) \ 30 = 35 with remainder 21.
        script.Action(35, 21)
    End Sub

    Private Sub PictureBoxField1073_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1073.Click
        ' 1073 − 1051 = 22.
        script.Action(35, 22)
    End Sub

    Private Sub PictureBoxField1074_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1074.Click
        ' 1074 − 1051 = 23.
        script.Action(35, 23)
    End Sub

    Private Sub PictureBoxField1075_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1075.Click
        ' 1075 = 35 × 30 + 24 + 1.
        script.Action(35, 24)
    End Sub

    Private Sub PictureBoxField1076_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1076.Click
        ' 1076 − 1051 = 25.
        script.Action(35, 25)
    End Sub

    Private Sub PictureBoxField1077_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1077.Click
        ' (1077 − 1) Mod 30 = 26, one column before this file's final pair.
        script.Action(35, 26)
    End Sub

    ''' <summary>
    ''' This is the last handler in the file. PictureBoxField1078 maps to 35 × 30 + 27 + 1 = 1078,
    ''' which is (35, 27).
    ''' </summary>
    Private Sub PictureBoxField1078_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1078.Click
        ' Click events on a Windows Forms control are raised on the form's UI thread. The form
        ' cannot repaint or take another click until this call returns.
        script.Action(35, 27)
    End Sub

End Class
