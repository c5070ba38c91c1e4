' Routes pointer movement over part of the map to the object reached through script. Each
' MouseEnter handler is wired to one PictureBox by its Handles clause and passes that square's
' fixed pair of numbers to script.ShowUnitInfo. The first number runs from 31 to 38 and the second
' from 0 to 29. The handlers keep no state of their own and never call one another, so whatever
' script holds is all they share. Squares (37, 7) and (37, 22) also call script.ShowBaseInfo with
' the same pair, always after the unit call. The form's thread delivers mouse events one at a
' time, in the order the pointer crosses the squares.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler in this file maps one map square to its coordinates by hand. The rule is field
    ''' number = first argument × 30 + second argument + 1, with the second argument running 0 to
    ''' 29, so each value of the first argument covers 30 consecutive fields. Here 31 × 30 + 6 + 1 =
    ''' 937. A handler whose constants break this rule reports the wrong square and raises no error.
    ''' </summary>
    Private Sub PictureBoxField937_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField937.MouseEnter
        ' The coordinates are literal constants, not read from the control. Moving or swapping a
        ' PictureBox on the form leaves this call pointing at the old square until both numbers
        ' are edited to match.
        script.ShowUnitInfo(31, 6)
    End Sub

    ''' <summary>
    ''' The Sub name plays no part in the wiring; the Handles clause alone ties this method to
    ''' PictureBoxField938.MouseEnter. If the control is renamed, the Handles clause must change
    ''' with it, or the build fails because the clause names a WithEvents field that no longer
    ''' exists.
    ''' </summary>
    Private Sub PictureBoxField938_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField938.MouseEnter
        ' Field 938 maps back to these literals by subtracting 1 first: 937 \ 30 = 31 and 937 Mod
        ' 30 = 7. Skipping that subtraction gives 938 Mod 30 = 8, which is one square off. It
        ' would also push field 960 into block 32.
        script.ShowUnitInfo(31, 7)
    End Sub

    ''' <summary>
    ''' MouseEnter fires once each time the pointer crosses into this PictureBox, not on every move
    ''' inside it. The details therefore refresh when the pointer reaches a new square, and again if
    ''' it leaves and comes back to this one.
    ''' </summary>
    Private Sub PictureBoxField939_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField939.MouseEnter
        ' The call runs on the thread that created the form, inside its message loop. ShowUnitInfo
        ' therefore finishes before the next mouse message is handled, and slow work there delays
        ' the response when the pointer reaches the next square.
        script.ShowUnitInfo(31, 8)
    End Sub

    ''' <summary>
    ''' Field 940 is the tenth field of block 31, since 940 − 930 = 10. Its second argument is 9,
    ''' one less than that position, because positions count from 1 and arguments count from 0.
    ''' </summary>
    Private Sub PictureBoxField940_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField940.MouseEnter
        script.ShowUnitInfo(31, 9)
    End Sub

    Private Sub PictureBoxField941_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField941.MouseEnter
        ' Nothing in this handler catches exceptions. If ShowUnitInfo throws for (31, 10), the
        ' exception leaves the handler and reaches the WinForms message loop, where the
        ' application's unhandled-exception handling decides what follows.
        script.ShowUnitInfo(31, 10)
    End Sub

    ''' <summary>
    ''' A PictureBox whose Visible is False raises no MouseEnter. While PictureBoxField942 is
    ''' hidden, this handler never runs and square (31, 11) requests nothing on hover.
    ''' </summary>
    Private Sub PictureBoxField942_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField942.MouseEnter
        script.ShowUnitInfo(31, 11)
    End Sub

    ''' <summary>
    ''' If another control is drawn over part of this PictureBox, entering that part raises
    ''' MouseEnter on the control on top instead. Only the uncovered area of field 943 leads to this
    ''' call.
    ''' </summary>
    Private Sub PictureBoxField943_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField943.MouseEnter
        script.ShowUnitInfo(31, 12)
    End Sub

    Private Sub PictureBoxField944_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField944.MouseEnter
        ' Field 944 checks out: (944 − 1) \ 30 = 31 and (944 − 1) Mod 30 = 13, which are exactly
        ' the two literals below.
        script.ShowUnitInfo(31, 13)
    End Sub

    ''' <summary>
    ''' MouseEnter hands the handler a plain EventArgs with no pointer position, so e cannot tell
    ''' which square was entered. The fixed pair, here (31, 14) for field 945, is the only source of
    ''' coordinates.
    ''' </summary>
    Private Sub PictureBoxField945_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField945.MouseEnter
        script.ShowUnitInfo(31, 14)
    End Sub

    ''' <summary>
    ''' Handles works only because PictureBoxField946 is declared WithEvents. VB attaches this
    ''' method when that field is assigned a control, and moves it to the new control if the field
    ''' is reassigned.
    ''' </summary>
    Private Sub PictureBoxField946_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField946.MouseEnter
        script.ShowUnitInfo(31, 15)
    End Sub

    Private Sub PictureBoxField947_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField947.MouseEnter
        ' Field 947 = 31 × 30 + 16 + 1. Squares exactly 30 fields apart share a second argument,
        ' so field 977 also passes 16, with 32 as its first argument.
        script.ShowUnitInfo(31, 16)
    End Sub

    ''' <summary>
    ''' If another method of FormGame also named PictureBoxField948.MouseEnter in its Handles
    ''' clause, both methods would run on each entry, each with its own constants. Nothing checks
    ''' that a square has only one handler.
    ''' </summary>
    Private Sub PictureBoxField948_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField948.MouseEnter
        script.ShowUnitInfo(31, 17)
    End Sub

    Private Sub PictureBoxField949_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField949.MouseEnter
        ' Field 949 maps to (31, 18), because 948 = 31 × 30 + 18.
        script.ShowUnitInfo(31, 18)
    End Sub

    ''' <summary>
    ''' MouseEnter fires when the pointer crosses the control's edge, unlike MouseHover, which waits
    ''' for the pointer to rest. Sweeping across fields 937 to 960 calls ShowUnitInfo once for each
    ''' square crossed, this one included.
    ''' </summary>
    Private Sub PictureBoxField950_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField950.MouseEnter
        script.ShowUnitInfo(31, 19)
    End Sub

    Private Sub PictureBoxField951_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField951.MouseEnter
        ' Field 951 maps to (31, 20), because 950 \ 30 = 31 with 20 left over.
        script.ShowUnitInfo(31, 20)
    End Sub

    Private Sub PictureBoxField952_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField952.MouseEnter
        ' Only the two numbers reach ShowUnitInfo; the PictureBox that raised the event is not
        ' passed on. The literals alone decide that square (31, 21) is the one requested.
        script.ShowUnitInfo(31, 21)
    End Sub

    Private Sub PictureBoxField953_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField953.MouseEnter
        ' Field 953 maps to (31, 22): 953 − 931 = 22, where 931 is the first field of block 31.
        script.ShowUnitInfo(31, 22)
    End Sub

    ''' <summary>
    ''' Keyboard focus moving onto a control raises no MouseEnter, so only the mouse pointer reaches
    ''' the handler for field 954.
    ''' </summary>
    Private Sub PictureBoxField954_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField954.MouseEnter
        script.ShowUnitInfo(31, 23)
    End Sub

    Private Sub PictureBoxField955_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField955.MouseEnter
        ' Field 955 maps to (31, 24). Five more steps reach field 960, where the second argument
        ' hits its upper bound of 29.
        script.ShowUnitInfo(31, 24)
    End Sub

    Private Sub PictureBoxField956_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField956.MouseEnter
        ' This file reacts only to MouseEnter; the pointer leaving square (31, 25) runs none of
        ' these handlers.
        script.ShowUnitInfo(31, 25)
    End Sub

    Private Sub PictureBoxField957_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField957.MouseEnter
        ' Field 957 maps to (31, 26), because 957 − 931 = 26.
        script.ShowUnitInfo(31, 26)
    End Sub

    Private Sub PictureBoxField958_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField958.MouseEnter
        ' Each body is a single call with no branch, so entering field 958 makes the same request
        ' whatever the game state. Any choice about what to show is made inside ShowUnitInfo.
        script.ShowUnitInfo(31, 27)
    End Sub

    Private Sub PictureBoxField959_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField959.MouseEnter
        ' Field 959 maps to (31, 28), the last square but one of block 31.
        script.ShowUnitInfo(31, 28)
    End Sub

    Private Sub PictureBoxField960_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField960.MouseEnter
        ' 29 is the top of the second argument's range. A 30 here would give 31 × 30 + 30 + 1 =
        ' 961, the same field as (32, 0), so the numbering stays one-to-one only while the second
        ' argument stays within 0 to 29.
        script.ShowUnitInfo(31, 29)
    End Sub

    ''' <summary>
    ''' The second argument wraps from 29 back to 0 here, and the first steps from 31 to 32: 32 × 30
    ''' + 0 + 1 = 961. Square (31, 29) is field 960, the last one before the wrap.
    ''' </summary>
    Private Sub PictureBoxField961_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField961.MouseEnter
        ' Block 32 spans fields 961 to 990, and every handler for those 30 fields passes 32 first.
        ' Within the block, the second argument is the field number minus 961.
        script.ShowUnitInfo(32, 0)
    End Sub

    Private Sub PictureBoxField962_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField962.MouseEnter
        ' Field 962 maps to (32, 1), because 962 − 961 = 1.
        script.ShowUnitInfo(32, 1)
    End Sub

    Private Sub PictureBoxField963_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField963.MouseEnter
        script.ShowUnitInfo(32, 2)
    End Sub

    Private Sub PictureBoxField964_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField964.MouseEnter
        ' Field 964 gives (964 − 1) \ 30 = 32 and (964 − 1) Mod 30 = 3, the pair below.
        script.ShowUnitInfo(32, 3)
    End Sub

    Private Sub PictureBoxField965_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField965.MouseEnter
        script.ShowUnitInfo(32, 4)
    End Sub

    Private Sub PictureBoxField966_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField966.MouseEnter
        ' Field 966 maps to (32, 5). The first argument counts the whole blocks of 30 before the
        ' field: fields 1 to 960 fill blocks 0 to 31, so every field from 961 on starts at 32.
        script.ShowUnitInfo(32, 5)
    End Sub

    Private Sub PictureBoxField967_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField967.MouseEnter
        script.ShowUnitInfo(32, 6)
    End Sub

    ''' <summary>
    ''' The form's thread handles its mouse messages one at a time, so this handler and its
    ''' neighbours are never run in parallel with each other.
    ''' </summary>
    Private Sub PictureBoxField968_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField968.MouseEnter
        script.ShowUnitInfo(32, 7)
    End Sub

    Private Sub PictureBoxField969_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField969.MouseEnter
        ' Field 969 maps to (32, 8), because 969 − 961 = 8.
        script.ShowUnitInfo(32, 8)
    End Sub

    Private Sub PictureBoxField970_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField970.MouseEnter
        script.ShowUnitInfo(32, 9)
    End Sub

    Private Sub PictureBoxField971_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField971.MouseEnter
        ' Field 971 is 32 × 30 + 10 + 1, giving the pair (32, 10).
        script.ShowUnitInfo(32, 10)
    End Sub

    Private Sub PictureBoxField972_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField972.MouseEnter
        script.ShowUnitInfo(32, 11)
    End Sub

    Private Sub PictureBoxField973_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField973.MouseEnter
        ' Field 973 maps to (32, 12), because 973 − 961 = 12.
        script.ShowUnitInfo(32, 12)
    End Sub

    Private Sub PictureBoxField974_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField974.MouseEnter
        script.ShowUnitInfo(32, 13)
    End Sub

    Private Sub PictureBoxField975_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField975.MouseEnter
        ' Field 975 passes 14, the same second argument as field 945 exactly 30 fields earlier.
        ' Adding 30 to a field number raises only the first argument, by one.
        script.ShowUnitInfo(32, 14)
    End Sub

    Private Sub PictureBoxField976_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField976.MouseEnter
        script.ShowUnitInfo(32, 15)
    End Sub

    Private Sub PictureBoxField977_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField977.MouseEnter
        ' Field 977 maps to (32, 16), because 976 = 32 × 30 + 16.
        script.ShowUnitInfo(32, 16)
    End Sub

    Private Sub PictureBoxField978_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField978.MouseEnter
        script.ShowUnitInfo(32, 17)
    End Sub

    Private Sub PictureBoxField979_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField979.MouseEnter
        ' Field 979 gives 978 \ 30 = 32 and 978 Mod 30 = 18.
        script.ShowUnitInfo(32, 18)
    End Sub

    ''' <summary>
    ''' Moving the pointer into the window straight onto this PictureBox from outside still raises
    ''' its MouseEnter. Field 980 can therefore be the first square hovered without crossing any
    ''' other.
    ''' </summary>
    Private Sub PictureBoxField980_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField980.MouseEnter
        script.ShowUnitInfo(32, 19)
    End Sub

    Private Sub PictureBoxField981_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField981.MouseEnter
        ' Field 981 maps to (32, 20), because 981 − 961 = 20.
        script.ShowUnitInfo(32, 20)
    End Sub

    Private Sub PictureBoxField982_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField982.MouseEnter
        script.ShowUnitInfo(32, 21)
    End Sub

    Private Sub PictureBoxField983_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField983.MouseEnter
        ' Field 983 maps to (32, 22), because 982 = 960 + 22.
        script.ShowUnitInfo(32, 22)
    End Sub

    Private Sub PictureBoxField984_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField984.MouseEnter
        script.ShowUnitInfo(32, 23)
    End Sub

    Private Sub PictureBoxField985_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField985.MouseEnter
        ' Field 985 maps to (32, 24), and five squares remain before block 32 ends at field 990.
        script.ShowUnitInfo(32, 24)
    End Sub

    Private Sub PictureBoxField986_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField986.MouseEnter
        script.ShowUnitInfo(32, 25)
    End Sub

    Private Sub PictureBoxField987_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField987.MouseEnter
        ' Field 987 maps to (32, 26), because 986 = 960 + 26.
        script.ShowUnitInfo(32, 26)
    End Sub

    Private Sub PictureBoxField988_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField988.MouseEnter
        script.ShowUnitInfo(32, 27)
    End Sub

    Private Sub PictureBoxField989_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField989.MouseEnter
        ' Field 989 maps to (32, 28), the last square but one of block 32.
        script.ShowUnitInfo(32, 28)
    End Sub

    Private Sub PictureBoxField990_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField990.MouseEnter
        ' (32, 29) closes block 32 at 32 × 30 + 29 + 1 = 990. The next handler restarts the second
        ' argument at 0 and raises the first to 33.
        script.ShowUnitInfo(32, 29)
    End Sub

    ''' <summary>
    ''' Next wrap: 33 × 30 + 0 + 1 = 991, so the first argument becomes 33 and the second restarts
    ''' at 0.
    ''' </summary>
    Private Sub PictureBoxField991_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField991.MouseEnter
        ' Block 33 covers fields 991 to 1020. It is the only block here whose field numbers cross
        ' from three digits to four, and its second argument is the field number minus 991.
        script.ShowUnitInfo(33, 0)
    End Sub

    Private Sub PictureBoxField992_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField992.MouseEnter
        ' Field 992 maps to (33, 1), because 992 − 991 = 1.
        script.ShowUnitInfo(33, 1)
    End Sub

    Private Sub PictureBoxField993_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField993.MouseEnter
        script.ShowUnitInfo(33, 2)
    End Sub

    Private Sub PictureBoxField994_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField994.MouseEnter
        ' Field 994 gives 993 \ 30 = 33 and 993 Mod 30 = 3.
        script.ShowUnitInfo(33, 3)
    End Sub

    Private Sub PictureBoxField995_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField995.MouseEnter
        script.ShowUnitInfo(33, 4)
    End Sub

    Private Sub PictureBoxField996_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField996.MouseEnter
        ' Field 996 maps to (33, 5), because 995 = 990 + 5.
        script.ShowUnitInfo(33, 5)
    End Sub

    Private Sub PictureBoxField997_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField997.MouseEnter
        script.ShowUnitInfo(33, 6)
    End Sub

    Private Sub PictureBoxField998_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField998.MouseEnter
        ' Field 998 maps to (33, 7), because 997 = 990 + 7.
        script.ShowUnitInfo(33, 7)
    End Sub

    Private Sub PictureBoxField999_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField999.MouseEnter
        ' Field 999 maps to (33, 8) and is the last three-digit field in the numbering.
        script.ShowUnitInfo(33, 8)
    End Sub

    ''' <summary>
    ''' Field numbers reach four digits here, with 33 × 30 + 9 + 1 = 1000. The digit count changes
    ''' nothing, since this handler is found through its Handles clause and the name is never
    ''' parsed.
    ''' </summary>
    Private Sub PictureBoxField1000_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1000.MouseEnter
        script.ShowUnitInfo(33, 9)
    End Sub

    Private Sub PictureBoxField1001_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1001.MouseEnter
        ' Field 1001 maps to (33, 10), because 1000 \ 30 = 33 with 10 left over.
        script.ShowUnitInfo(33, 10)
    End Sub

    Private Sub PictureBoxField1002_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1002.MouseEnter
        script.ShowUnitInfo(33, 11)
    End Sub

    Private Sub PictureBoxField1003_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1003.MouseEnter
        ' Field 1003 maps to (33, 12), because 1003 − 991 = 12.
        script.ShowUnitInfo(33, 12)
    End Sub

    Private Sub PictureBoxField1004_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1004.MouseEnter
        script.ShowUnitInfo(33, 13)
    End Sub

    Private Sub PictureBoxField1005_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1005.MouseEnter
        ' Field 1005 maps to (33, 14), again the second argument of fields 945 and 975, 60 and 30
        ' fields earlier.
        script.ShowUnitInfo(33, 14)
    End Sub

    Private Sub PictureBoxField1006_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1006.MouseEnter
        script.ShowUnitInfo(33, 15)
    End Sub

    Private Sub PictureBoxField1007_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1007.MouseEnter
        ' Field 1007 maps to (33, 16), matching field 977 one block earlier in its second
        ' argument.
        script.ShowUnitInfo(33, 16)
    End Sub

    Private Sub PictureBoxField1008_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1008.MouseEnter
        script.ShowUnitInfo(33, 17)
    End Sub

    Private Sub PictureBoxField1009_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1009.MouseEnter
        ' Field 1009 gives 1008 \ 30 = 33 and 1008 Mod 30 = 18.
        script.ShowUnitInfo(33, 18)
    End Sub

    Private Sub PictureBoxField1010_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1010.MouseEnter
        script.ShowUnitInfo(33, 19)
    End Sub

    Private Sub PictureBoxField1011_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1011.MouseEnter
        ' Field 1011 maps to (33, 20), because 1011 − 991 = 20.
        script.ShowUnitInfo(33, 20)
    End Sub

    Private Sub PictureBoxField1012_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1012.MouseEnter
        script.ShowUnitInfo(33, 21)
    End Sub

    Private Sub PictureBoxField1013_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1013.MouseEnter
        ' Field 1013 maps to (33, 22), because 1012 = 990 + 22.
        script.ShowUnitInfo(33, 22)
    End Sub

    Private Sub PictureBoxField1014_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1014.MouseEnter
        script.ShowUnitInfo(33, 23)
    End Sub

    Private Sub PictureBoxField1015_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1015.MouseEnter
        ' Field 1015 maps to (33, 24), six squares before the end of block 33.
        script.ShowUnitInfo(33, 24)
    End Sub

    Private Sub PictureBoxField1016_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1016.MouseEnter
        script.ShowUnitInfo(33, 25)
    End Sub

    Private Sub PictureBoxField1017_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1017.MouseEnter
        ' Field 1017 maps to (33, 26), because 1017 − 991 = 26.
        script.ShowUnitInfo(33, 26)
    End Sub

    Private Sub PictureBoxField1018_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1018.MouseEnter
        script.ShowUnitInfo(33, 27)
    End Sub

    Private Sub PictureBoxField1019_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1019.MouseEnter
        ' Field 1019 maps to (33, 28), because 1018 = 990 + 28.
        script.ShowUnitInfo(33, 28)
    End Sub

    Private Sub PictureBoxField1020_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1020.MouseEnter
        ' (33, 29) is field 33 × 30 + 29 + 1 = 1020, the end of block 33.
        script.ShowUnitInfo(33, 29)
    End Sub

    ''' <summary>
    ''' Next wrap: 34 × 30 + 0 + 1 = 1021.
    ''' </summary>
    Private Sub PictureBoxField1021_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1021.MouseEnter
        ' Block 34 covers fields 1021 to 1050, and its second argument is the field number minus
        ' 1021. Field 1021 itself gives 0.
        script.ShowUnitInfo(34, 0)
    End Sub

    Private Sub PictureBoxField1022_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1022.MouseEnter
        script.ShowUnitInfo(34, 1)
    End Sub

    Private Sub PictureBoxField1023_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1023.MouseEnter
        ' Field 1023 maps to (34, 2), because 1023 − 1021 = 2.
        script.ShowUnitInfo(34, 2)
    End Sub

    Private Sub PictureBoxField1024_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1024.MouseEnter
        script.ShowUnitInfo(34, 3)
    End Sub

    Private Sub PictureBoxField1025_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1025.MouseEnter
        ' Field 1025 maps to (34, 4), because 1024 \ 30 = 34 with 4 left over.
        script.ShowUnitInfo(34, 4)
    End Sub

    Private Sub PictureBoxField1026_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1026.MouseEnter
        script.ShowUnitInfo(34, 5)
    End Sub

    Private Sub PictureBoxField1027_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1027.MouseEnter
        ' Field 1027 maps to (34, 6), because 1026 = 1020 + 6.
        script.ShowUnitInfo(34, 6)
    End Sub

    Private Sub PictureBoxField1028_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1028.MouseEnter
        script.ShowUnitInfo(34, 7)
    End Sub

    Private Sub PictureBoxField1029_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1029.MouseEnter
        ' Field 1029 maps to (34, 8), because 1029 − 1021 = 8.
        script.ShowUnitInfo(34, 8)
    End Sub

    Private Sub PictureBoxField1030_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1030.MouseEnter
        script.ShowUnitInfo(34, 9)
    End Sub

    Private Sub PictureBoxField1031_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1031.MouseEnter
        ' Field 1031 maps to (34, 10), because 1031 − 1021 = 10.
        script.ShowUnitInfo(34, 10)
    End Sub

    Private Sub PictureBoxField1032_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1032.MouseEnter
        script.ShowUnitInfo(34, 11)
    End Sub

    Private Sub PictureBoxField1033_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1033.MouseEnter
        ' Field 1033 maps to (34, 12), because 1032 = 34 × 30 + 12.
        script.ShowUnitInfo(34, 12)
    End Sub

    Private Sub PictureBoxField1034_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1034.MouseEnter
        script.ShowUnitInfo(34, 13)
    End Sub

    Private Sub PictureBoxField1035_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1035.MouseEnter
        ' Field 1035 maps to (34, 14), the fifth field in this file to carry 14, after 945, 975
        ' and 1005, and before 1065.
        script.ShowUnitInfo(34, 14)
    End Sub

    Private Sub PictureBoxField1036_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1036.MouseEnter
        script.ShowUnitInfo(34, 15)
    End Sub

    Private Sub PictureBoxField1037_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1037.MouseEnter
        ' Field 1037 maps to (34, 16), because 1037 − 1021 = 16.
        script.ShowUnitInfo(34, 16)
    End Sub

    Private Sub PictureBoxField1038_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1038.MouseEnter
        script.ShowUnitInfo(34, 17)
    End Sub

    Private Sub PictureBoxField1039_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1039.MouseEnter
        ' Field 1039 gives 1038 \ 30 = 34 and 1038 Mod 30 = 18.
        script.ShowUnitInfo(34, 18)
    End Sub

    Private Sub PictureBoxField1040_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1040.MouseEnter
        script.ShowUnitInfo(34, 19)
    End Sub

    Private Sub PictureBoxField1041_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1041.MouseEnter
        ' Field 1041 maps to (34, 20), because 1041 − 1021 = 20.
        script.ShowUnitInfo(34, 20)
    End Sub

    Private Sub PictureBoxField1042_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1042.MouseEnter
        script.ShowUnitInfo(34, 21)
    End Sub

    Private Sub PictureBoxField1043_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1043.MouseEnter
        ' Field 1043 maps to (34, 22), because 1042 = 1020 + 22.
        script.ShowUnitInfo(34, 22)
    End Sub

    Private Sub PictureBoxField1044_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1044.MouseEnter
        script.ShowUnitInfo(34, 23)
    End Sub

    Private Sub PictureBoxField1045_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1045.MouseEnter
        ' Field 1045 maps to (34, 24), because 1045 − 1021 = 24.
        script.ShowUnitInfo(34, 24)
    End Sub

    Private Sub PictureBoxField1046_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1046.MouseEnter
        script.ShowUnitInfo(34, 25)
    End Sub

    Private Sub PictureBoxField1047_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1047.MouseEnter
        ' Field 1047 maps to (34, 26), because 1046 = 1020 + 26.
        script.ShowUnitInfo(34, 26)
    End Sub

    Private Sub PictureBoxField1048_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1048.MouseEnter
        script.ShowUnitInfo(34, 27)
    End Sub

    Private Sub PictureBoxField1049_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1049.MouseEnter
        ' Field 1049 maps to (34, 28), the last square but one of block 34.
        script.ShowUnitInfo(34, 28)
    End Sub

    Private Sub PictureBoxField1050_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1050.MouseEnter
        ' (34, 29) is field 1050. Raising the second argument to 30 would give 1051, which already
        ' belongs to (35, 0).
        script.ShowUnitInfo(34, 29)
    End Sub

    ''' <summary>
    ''' Next wrap: 35 × 30 + 0 + 1 = 1051.
    ''' </summary>
    Private Sub PictureBoxField1051_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1051.MouseEnter
        ' Block 35 covers fields 1051 to 1080, and its second argument is the field number minus
        ' 1051.
        script.ShowUnitInfo(35, 0)
    End Sub

    Private Sub PictureBoxField1052_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1052.MouseEnter
        script.ShowUnitInfo(35, 1)
    End Sub

    Private Sub PictureBoxField1053_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1053.MouseEnter
        ' Field 1053 maps to (35, 2), because 1053 − 1051 = 2.
        script.ShowUnitInfo(35, 2)
    End Sub

    Private Sub PictureBoxField1054_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1054.MouseEnter
        script.ShowUnitInfo(35, 3)
    End Sub

    Private Sub PictureBoxField1055_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1055.MouseEnter
        ' Field 1055 gives 1054 \ 30 = 35 and 1054 Mod 30 = 4.
        script.ShowUnitInfo(35, 4)
    End Sub

    Private Sub PictureBoxField1056_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1056.MouseEnter
        script.ShowUnitInfo(35, 5)
    End Sub

    Private Sub PictureBoxField1057_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1057.MouseEnter
        ' Field 1057 maps to (35, 6), because 1056 = 1050 + 6.
        script.ShowUnitInfo(35, 6)
    End Sub

    Private Sub PictureBoxField1058_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1058.MouseEnter
        script.ShowUnitInfo(35, 7)
    End Sub

    Private Sub PictureBoxField1059_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1059.MouseEnter
        ' Field 1059 maps to (35, 8), because 1059 − 1051 = 8.
        script.ShowUnitInfo(35, 8)
    End Sub

    Private Sub PictureBoxField1060_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1060.MouseEnter
        script.ShowUnitInfo(35, 9)
    End Sub

    Private Sub PictureBoxField1061_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1061.MouseEnter
        ' Field 1061 maps to (35, 10), because 1060 \ 30 = 35 with 10 left over.
        script.ShowUnitInfo(35, 10)
    End Sub

    Private Sub PictureBoxField1062_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1062.MouseEnter
        script.ShowUnitInfo(35, 11)
    End Sub

    Private Sub PictureBoxField1063_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1063.MouseEnter
        ' Field 1063 maps to (35, 12), because 1063 − 1051 = 12.
        script.ShowUnitInfo(35, 12)
    End Sub

    Private Sub PictureBoxField1064_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1064.MouseEnter
        script.ShowUnitInfo(35, 13)
    End Sub

    Private Sub PictureBoxField1065_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1065.MouseEnter
        ' Field 1065 maps to (35, 14), because 1064 = 35 × 30 + 14.
        script.ShowUnitInfo(35, 14)
    End Sub

    Private Sub PictureBoxField1066_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1066.MouseEnter
        script.ShowUnitInfo(35, 15)
    End Sub

    Private Sub PictureBoxField1067_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1067.MouseEnter
        ' Field 1067 maps to (35, 16), because 1067 − 1051 = 16.
        script.ShowUnitInfo(35, 16)
    End Sub

    Private Sub PictureBoxField1068_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1068.MouseEnter
        script.ShowUnitInfo(35, 17)
    End Sub

    Private Sub PictureBoxField1069_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1069.MouseEnter
        ' Field 1069 gives 1068 \ 30 = 35 and 1068 Mod 30 = 18.
        script.ShowUnitInfo(35, 18)
    End Sub

    Private Sub PictureBoxField1070_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1070.MouseEnter
        script.ShowUnitInfo(35, 19)
    End Sub

    Private Sub PictureBoxField1071_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1071.MouseEnter
        ' Field 1071 maps to (35, 20), because 1071 − 1051 = 20.
        script.ShowUnitInfo(35, 20)
    End Sub

    Private Sub PictureBoxField1072_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1072.MouseEnter
        script.ShowUnitInfo(35, 21)
    End Sub

    Private Sub PictureBoxField1073_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1073.MouseEnter
        ' Field 1073 maps to (35, 22), because 1072 = 1050 + 22.
        script.ShowUnitInfo(35, 22)
    End Sub

    Private Sub PictureBoxField1074_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1074.MouseEnter
        script.ShowUnitInfo(35, 23)
    End Sub

    Private Sub PictureBoxField1075_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1075.MouseEnter
        ' Field 1075 maps to (35, 24), because 1075 − 1051 = 24.
        script.ShowUnitInfo(35, 24)
    End Sub

    Private Sub PictureBoxField1076_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1076.MouseEnter
        script.ShowUnitInfo(35, 25)
    End Sub

    Private Sub PictureBoxField1077_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1077.MouseEnter
        ' Field 1077 maps to (35, 26), because 1076 = 1050 + 26.
        script.ShowUnitInfo(35, 26)
    End Sub

    Private Sub PictureBoxField1078_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1078.MouseEnter
        script.ShowUnitInfo(35, 27)
    End Sub

    Private Sub PictureBoxField1079_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1079.MouseEnter
        ' Field 1079 maps to (35, 28), the last square but one of block 35.
        script.ShowUnitInfo(35, 28)
    End Sub

    Private Sub PictureBoxField1080_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1080.MouseEnter
        ' (35, 29) is field 35 × 30 + 29 + 1 = 1080, the end of block 35.
        script.ShowUnitInfo(35, 29)
    End Sub

    ''' <summary>
    ''' Next wrap: 36 × 30 + 0 + 1 = 1081.
    ''' </summary>
    Private Sub PictureBoxField1081_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1081.MouseEnter
        ' Block 36 covers fields 1081 to 1110, and its second argument is the field number minus
        ' 1081.
        script.ShowUnitInfo(36, 0)
    End Sub

    Private Sub PictureBoxField1082_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1082.MouseEnter
        script.ShowUnitInfo(36, 1)
    End Sub

    Private Sub PictureBoxField1083_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1083.MouseEnter
        ' Field 1083 maps to (36, 2), because 1083 − 1081 = 2.
        script.ShowUnitInfo(36, 2)
    End Sub

    Private Sub PictureBoxField1084_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1084.MouseEnter
        script.ShowUnitInfo(36, 3)
    End Sub

    Private Sub PictureBoxField1085_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1085.MouseEnter
        ' Field 1085 gives 1084 \ 30 = 36 and 1084 Mod 30 = 4.
        script.ShowUnitInfo(36, 4)
    End Sub

    Private Sub PictureBoxField1086_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1086.MouseEnter
        script.ShowUnitInfo(36, 5)
    End Sub

    Private Sub PictureBoxField1087_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1087.MouseEnter
        ' Field 1087 maps to (36, 6), because 1086 = 1080 + 6.
        script.ShowUnitInfo(36, 6)
    End Sub

    Private Sub PictureBoxField1088_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1088.MouseEnter
        script.ShowUnitInfo(36, 7)
    End Sub

    Private Sub PictureBoxField1089_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1089.MouseEnter
        ' Field 1089 maps to (36, 8), because 1089 − 1081 = 8.
        script.ShowUnitInfo(36, 8)
    End Sub

    Private Sub PictureBoxField1090_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1090.MouseEnter
        script.ShowUnitInfo(36, 9)
    End Sub

    Private Sub PictureBoxField1091_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1091.MouseEnter
        ' Field 1091 maps to (36, 10), because 1090 \ 30 = 36 with 10 left over.
        script.ShowUnitInfo(36, 10)
    End Sub

    Private Sub PictureBoxField1092_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1092.MouseEnter
        script.ShowUnitInfo(36, 11)
    End Sub

    Private Sub PictureBoxField1093_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1093.MouseEnter
        ' Field 1093 maps to (36, 12), because 1093 − 1081 = 12.
        script.ShowUnitInfo(36, 12)
    End Sub

    Private Sub PictureBoxField1094_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1094.MouseEnter
        script.ShowUnitInfo(36, 13)
    End Sub

    Private Sub PictureBoxField1095_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1095.MouseEnter
        ' Field 1095 maps to (36, 14), because 1094 = 36 × 30 + 14.
        script.ShowUnitInfo(36, 14)
    End Sub

    Private Sub PictureBoxField1096_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1096.MouseEnter
        script.ShowUnitInfo(36, 15)
    End Sub

    Private Sub PictureBoxField1097_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1097.MouseEnter
        ' Field 1097 maps to (36, 16), because 1097 − 1081 = 16.
        script.ShowUnitInfo(36, 16)
    End Sub

    Private Sub PictureBoxField1098_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1098.MouseEnter
        script.ShowUnitInfo(36, 17)
    End Sub

    Private Sub PictureBoxField1099_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1099.MouseEnter
        ' Field 1099 gives 1098 \ 30 = 36 and 1098 Mod 30 = 18.
        script.ShowUnitInfo(36, 18)
    End Sub

    Private Sub PictureBoxField1100_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1100.MouseEnter
        script.ShowUnitInfo(36, 19)
    End Sub

    Private Sub PictureBoxField1101_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1101.MouseEnter
        ' Field 1101 maps to (36, 20), because 1101 − 1081 = 20.
        script.ShowUnitInfo(36, 20)
    End Sub

    Private Sub PictureBoxField1102_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1102.MouseEnter
        script.ShowUnitInfo(36, 21)
    End Sub

    Private Sub PictureBoxField1103_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1103.MouseEnter
        ' Field 1103 maps to (36, 22), because 1102 = 1080 + 22.
        script.ShowUnitInfo(36, 22)
    End Sub

    Private Sub PictureBoxField1104_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1104.MouseEnter
        script.ShowUnitInfo(36, 23)
    End Sub

    Private Sub PictureBoxField1105_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1105.MouseEnter
        ' Field 1105 maps to (36, 24), because 1105 − 1081 = 24.
        script.ShowUnitInfo(36, 24)
    End Sub

    Private Sub PictureBoxField1106_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1106.MouseEnter
        script.ShowUnitInfo(36, 25)
    End Sub

    Private Sub PictureBoxField1107_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1107.MouseEnter
        ' Field 1107 maps to (36, 26), because 1106 = 1080 + 26.
        script.ShowUnitInfo(36, 26)
    End Sub

    Private Sub PictureBoxField1108_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1108.MouseEnter
        script.ShowUnitInfo(36, 27)
    End Sub

    Private Sub PictureBoxField1109_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1109.MouseEnter
        ' Field 1109 maps to (36, 28), the last square but one of block 36.
        script.ShowUnitInfo(36, 28)
    End Sub

    Private Sub PictureBoxField1110_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1110.MouseEnter
        ' (36, 29) is field 36 × 30 + 29 + 1 = 1110, the end of block 36.
        script.ShowUnitInfo(36, 29)
    End Sub

    ''' <summary>
    ''' Next wrap: 37 × 30 + 0 + 1 = 1111. The two handlers in this file that also request base
    ''' details fall in this stretch of 30 fields, at second arguments 7 and 22.
    ''' </summary>
    Private Sub PictureBoxField1111_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1111.MouseEnter
        ' Block 37 covers fields 1111 to 1140, and its second argument is the field number minus
        ' 1111. For the two base squares, 1118 − 1111 = 7 and 1133 − 1111 = 22.
        script.ShowUnitInfo(37, 0)
    End Sub

    Private Sub PictureBoxField1112_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1112.MouseEnter
        script.ShowUnitInfo(37, 1)
    End Sub

    Private Sub PictureBoxField1113_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1113.MouseEnter
        ' Field 1113 maps to (37, 2), because 1113 − 1111 = 2.
        script.ShowUnitInfo(37, 2)
    End Sub

    Private Sub PictureBoxField1114_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1114.MouseEnter
        script.ShowUnitInfo(37, 3)
    End Sub

    Private Sub PictureBoxField1115_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1115.MouseEnter
        ' Field 1115 gives 1114 \ 30 = 37 and 1114 Mod 30 = 4.
        script.ShowUnitInfo(37, 4)
    End Sub

    Private Sub PictureBoxField1116_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1116.MouseEnter
        script.ShowUnitInfo(37, 5)
    End Sub

    Private Sub PictureBoxField1117_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1117.MouseEnter
        ' Field 1117 maps to (37, 6), the square just before the first base square. Its handler
        ' makes only the ShowUnitInfo call.
        script.ShowUnitInfo(37, 6)
    End Sub

    ''' <summary>
    ''' Square (37, 7) is field 37 × 30 + 7 + 1 = 1118, one of only two squares in this file that
    ''' also call ShowBaseInfo. Whether hovering a square shows base details is fixed here, square
    ''' by square, when the program is built; nothing in these handlers looks at the map to decide.
    ''' A base placed on any other square needs the same extra call in that square's handler.
    ''' </summary>
    Private Sub PictureBoxField1118_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1118.MouseEnter
        ' ShowUnitInfo comes first here, as in every handler of this file. If it throws, the
        ' exception leaves this handler before the ShowBaseInfo call below runs, so no base
        ' request is made for (37, 7).
        script.ShowUnitInfo(37, 7)
        ' This call runs after ShowUnitInfo with the same two numbers, so one MouseEnter on a
        ' square holding both a unit and a base brings up both sets of details. The two calls must
        ' keep identical arguments, or the unit shown comes from one square and the base from
        ' another.
        script.ShowBaseInfo(37, 7)
    End Sub

    Private Sub PictureBoxField1119_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1119.MouseEnter
        ' Field 1119 maps to (37, 8), right after the base square at 1118, and goes back to the
        ' single ShowUnitInfo call.
        script.ShowUnitInfo(37, 8)
    End Sub

    Private Sub PictureBoxField1120_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1120.MouseEnter
        script.ShowUnitInfo(37, 9)
    End Sub

    Private Sub PictureBoxField1121_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1121.MouseEnter
        ' Field 1121 maps to (37, 10), because 1120 \ 30 = 37 with 10 left over.
        script.ShowUnitInfo(37, 10)
    End Sub

    Private Sub PictureBoxField1122_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1122.MouseEnter
        script.ShowUnitInfo(37, 11)
    End Sub

    Private Sub PictureBoxField1123_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1123.MouseEnter
        ' Field 1123 maps to (37, 12), because 1123 − 1111 = 12.
        script.ShowUnitInfo(37, 12)
    End Sub

    Private Sub PictureBoxField1124_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1124.MouseEnter
        script.ShowUnitInfo(37, 13)
    End Sub

    Private Sub PictureBoxField1125_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1125.MouseEnter
        ' Field 1125 maps to (37, 14), because 1124 = 37 × 30 + 14.
        script.ShowUnitInfo(37, 14)
    End Sub

    Private Sub PictureBoxField1126_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1126.MouseEnter
        script.ShowUnitInfo(37, 15)
    End Sub

    Private Sub PictureBoxField1127_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1127.MouseEnter
        ' Field 1127 maps to (37, 16), because 1127 − 1111 = 16.
        script.ShowUnitInfo(37, 16)
    End Sub

    Private Sub PictureBoxField1128_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1128.MouseEnter
        script.ShowUnitInfo(37, 17)
    End Sub

    Private Sub PictureBoxField1129_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1129.MouseEnter
        ' Field 1129 gives 1128 \ 30 = 37 and 1128 Mod 30 = 18.
        script.ShowUnitInfo(37, 18)
    End Sub

    Private Sub PictureBoxField1130_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1130.MouseEnter
        script.ShowUnitInfo(37, 19)
    End Sub

    Private Sub PictureBoxField1131_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1131.MouseEnter
        ' Field 1131 maps to (37, 20), because 1131 − 1111 = 20.
        script.ShowUnitInfo(37, 20)
    End Sub

    Private Sub PictureBoxField1132_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1132.MouseEnter
        ' Field 1132 maps to (37, 21), the square just before the second base square, and has the
        ' unit call alone.
        script.ShowUnitInfo(37, 21)
    End Sub

    ''' <summary>
    ''' This is the other base square in this file: (37, 22), field 37 × 30 + 22 + 1 = 1133. It uses
    ''' the same two-call shape as (37, 7), and the same rule applies: base details appear only
    ''' because this handler asks for them.
    ''' </summary>
    Private Sub PictureBoxField1133_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1133.MouseEnter
        ' Fields 1118 and 1133 are 15 apart, the same gap as their second arguments, 22 − 7. Both
        ' lie in block 37, where the first argument is the same and only the second changes.
        script.ShowUnitInfo(37, 22)
        ' Keep these arguments equal to the ShowUnitInfo call just above. Editing one of the pair
        ' without the other splits unit and base details across two squares.
        script.ShowBaseInfo(37, 22)
    End Sub

    Private Sub PictureBoxField1134_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1134.MouseEnter
        ' Field 1134 maps to (37, 23), the square just after the second base square, and again has
        ' only the ShowUnitInfo call.
        script.ShowUnitInfo(37, 23)
    End Sub

    Private Sub PictureBoxField1135_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1135.MouseEnter
        script.ShowUnitInfo(37, 24)
    End Sub

    Private Sub PictureBoxField1136_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1136.MouseEnter
        ' Field 1136 maps to (37, 25), because 1135 = 1110 + 25.
        script.ShowUnitInfo(37, 25)
    End Sub

    Private Sub PictureBoxField1137_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1137.MouseEnter
        script.ShowUnitInfo(37, 26)
    End Sub

    Private Sub PictureBoxField1138_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1138.MouseEnter
        ' Field 1138 maps to (37, 27), because 1138 − 1111 = 27.
        script.ShowUnitInfo(37, 27)
    End Sub

    Private Sub PictureBoxField1139_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1139.MouseEnter
        script.ShowUnitInfo(37, 28)
    End Sub

    Private Sub PictureBoxField1140_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1140.MouseEnter
        ' (37, 29) is field 37 × 30 + 29 + 1 = 1140, the end of block 37.
        script.ShowUnitInfo(37, 29)
    End Sub

    ''' <summary>
    ''' Next wrap: 38 × 30 + 0 + 1 = 1141.
    ''' </summary>
    Private Sub PictureBoxField1141_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1141.MouseEnter
        ' Block 38 starts at field 1141 = 38 × 30 + 0 + 1, and its second argument is the field
        ' number minus 1141.
        script.ShowUnitInfo(38, 0)
    End Sub

    Private Sub PictureBoxField1142_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1142.MouseEnter
        script.ShowUnitInfo(38, 1)
    End Sub

    Private Sub PictureBoxField1143_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1143.MouseEnter
        ' Field 1143 maps to (38, 2), because 1143 − 1141 = 2.
        script.ShowUnitInfo(38, 2)
    End Sub

    Private Sub PictureBoxField1144_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1144.MouseEnter
        script.ShowUnitInfo(38, 3)
    End Sub

    Private Sub PictureBoxField1145_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1145.MouseEnter
        ' Field 1145 gives 1144 \ 30 = 38 and 1144 Mod 30 = 4.
        script.ShowUnitInfo(38, 4)
    End Sub

    Private Sub PictureBoxField1146_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1146.MouseEnter
        script.ShowUnitInfo(38, 5)
    End Sub

    Private Sub PictureBoxField1147_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1147.MouseEnter
        ' Field 1147 maps to (38, 6), because 1146 = 1140 + 6.
        script.ShowUnitInfo(38, 6)
    End Sub

    Private Sub PictureBoxField1148_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1148.MouseEnter
        script.ShowUnitInfo(38, 7)
    End Sub

    Private Sub PictureBoxField1149_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1149.MouseEnter
        ' Field 1149 maps to (38, 8), because 1149 − 1141 = 8.
        script.ShowUnitInfo(38, 8)
    End Sub

    Private Sub PictureBoxField1150_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1150.MouseEnter
        script.ShowUnitInfo(38, 9)
    End Sub

    Private Sub PictureBoxField1151_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1151.MouseEnter
        ' Field 1151 maps to (38, 10), because 1150 \ 30 = 38 with 10 left over.
        script.ShowUnitInfo(38, 10)
    End Sub

    Private Sub PictureBoxField1152_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1152.MouseEnter
        ' Field 1152 maps to (38, 11), because 1152 − 1141 = 11.
        script.ShowUnitInfo(38, 11)
    End Sub

    ''' <summary>
    ''' Square (38, 12) is field 38 × 30 + 12 + 1 = 1153 and follows the same rule as every other
    ''' handler here.
    ''' </summary>
    Private Sub PictureBoxField1153_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxField1153.MouseEnter
        ' Both directions agree here: (1153 − 1) \ 30 = 38 and (1153 − 1) Mod 30 = 12, and 38 × 30
        ' + 12 + 1 gives 1153 back.
        script.ShowUnitInfo(38, 12)
    End Sub

End Class
