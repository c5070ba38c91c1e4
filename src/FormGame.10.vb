' Turns clicks on a block of picture boxes into grid coordinates and hands them to script.Action,
' covering rows 18 to 26 of a grid that is thirty columns wide. Each handler is bound to one
' control by its Handles clause and passes two integer constants, so no lookup or arithmetic runs
' at click time and the whole mapping lives in the source text. Control moves one way: the form
' raises Click for the chosen control, the matching handler runs, and the pair goes to the script
' object that every handler in this part shares. No handler reads or writes any other state here,
' and none depends on another having run first, so clicks may arrive in any order and any number
' of times.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler here turns one square's click into a zero-based row and column for
    ''' script.Action. The control number N fixes both values: the row is (N - 1) \ 30 and the
    ''' column is (N - 1) Mod 30. For example, PictureBoxField541 gives 540 \ 30 = 18 and 540 Mod 30
    ''' = 0, so it sends (18, 0). If a control is added, renamed or renumbered, this arithmetic must
    ''' still hold, or the click reaches a different square.
    ''' </summary>
    Private Sub PictureBoxField541_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField541.Click
        ' The handler never reads sender or e, so the square comes only from these two constants.
        ' If the Handles clause is attached to the wrong control, the code still compiles but
        ' quietly reports the wrong square.
        script.Action(18, 0)
    End Sub
    ''' <summary>
    ''' The Handles clause needs a WithEvents field with exactly this control name in another part
    ''' of this partial class. Renaming the control in the designer without updating this clause
    ''' stops the build instead of leaving a click unhandled.
    ''' </summary>
    Private Sub PictureBoxField542_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField542.Click
        ' Check: 542 - 1 = 541, 541 \ 30 = 18, and 541 Mod 30 = 1.
        script.Action(18, 1)
    End Sub
    ''' <summary>
    ''' Control 543 sends column 2 of row 18, and control 573, thirty numbers later, sends (19, 2).
    ''' Adding 30 to a control number adds one to the row and leaves the column alone, because 30 is
    ''' exactly the row width. That gives a quick way to check any handler against the matching
    ''' handler one row down.
    ''' </summary>
    Private Sub PictureBoxField543_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField543.Click
        ' The file's formula can be run in reverse to rebuild the control number from the pair: 18
        ' * 30 + 2 + 1 = 543. Doing this after editing a call is the easiest way to confirm that
        ' the pair still matches the name in the Handles clause above it.
        script.Action(18, 2)
    End Sub
    Private Sub PictureBoxField544_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField544.Click
        ' Within one row, each step to the next control raises only the column by one. So controls
        ' 543, 544 and 545 send columns 2, 3 and 4 of row 18, and 544 - 1 = 543 = 18 * 30 + 3
        ' bears this out.
        script.Action(18, 3)
    End Sub
    ''' <summary>
    ''' The column passed is zero-based, so (18, 4) is the fifth square of the row. The arithmetic
    ''' is 545 - 1 = 544, then 544 \ 30 = 18, and 544 Mod 30 = 4.
    ''' </summary>
    Private Sub PictureBoxField545_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField545.Click
        script.Action(18, 4)
    End Sub
    ''' <summary>
    ''' Control 546 sends (18, 5). Going the other way, 18 * 30 + 5 + 1 = 546, so the constants and
    ''' the control named in the Handles clause agree.
    ''' </summary>
    Private Sub PictureBoxField546_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField546.Click
        script.Action(18, 5)
    End Sub
    Private Sub PictureBoxField547_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField547.Click
        ' Here 547 - 1 = 546 = 18 * 30 + 6, so the column is 6. The row stays 18 for every control
        ' from 541 to 570, because each of their offsets, 540 to 569, divides by 30 to give 18.
        script.Action(18, 6)
    End Sub
    Private Sub PictureBoxField548_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField548.Click
        ' Check: 548 - 1 = 547 = 18 * 30 + 7, so this control sends (18, 7).
        script.Action(18, 7)
    End Sub
    ''' <summary>
    ''' Control 549 sends (18, 8), and control 579 sends (19, 8). The two numbers differ by exactly
    ''' one row width, so the column matches and the row goes up by one.
    ''' </summary>
    Private Sub PictureBoxField549_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField549.Click
        script.Action(18, 8)
    End Sub
    Private Sub PictureBoxField550_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField550.Click
        ' Column 9 is the tenth square, because columns start at 0: 550 - 1 = 549 = 18 * 30 + 9.
        script.Action(18, 9)
    End Sub
    Private Sub PictureBoxField551_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField551.Click
        ' This is the first two-digit column in the row: 551 - 1 = 550 = 18 * 30 + 10. Mod 30 only
        ' yields 0 to 29, so no control number can produce a column of 30 or more under this
        ' formula.
        script.Action(18, 10)
    End Sub
    Private Sub PictureBoxField552_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField552.Click
        ' Swapping the two constants here, to (11, 18), would still compile but would send a
        ' different pair. Row comes first and column second in every call in this file, and both
        ' must follow that order.
        script.Action(18, 11)
    End Sub
    Private Sub PictureBoxField553_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField553.Click
        ' Control 553 sends (18, 12), since 553 - 1 = 552 and 552 - 540 = 12. Subtracting the
        ' row's base offset, 18 * 30 = 540, is another quick way to read the column off the
        ' control number.
        script.Action(18, 12)
    End Sub
    Private Sub PictureBoxField554_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField554.Click
        ' Reversing the pair gives 18 * 30 + 13 + 1 = 554, which matches the control in this
        ' handler's Handles clause.
        script.Action(18, 13)
    End Sub
    Private Sub PictureBoxField555_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField555.Click
        ' Column 14 is the fifteenth square, counting from column 0. The arithmetic is 555 - 1 =
        ' 554 = 18 * 30 + 14.
        script.Action(18, 14)
    End Sub
    ''' <summary>
    ''' Column 15 begins the second half of the column range 0 to 29. The arithmetic is 556 - 1 =
    ''' 555 = 18 * 30 + 15.
    ''' </summary>
    Private Sub PictureBoxField556_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField556.Click
        script.Action(18, 15)
    End Sub
    Private Sub PictureBoxField557_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField557.Click
        ' Control 557 sends (18, 16). Its neighbour one row down, control 587, sends (19, 16), so
        ' both land in the same column.
        script.Action(18, 16)
    End Sub
    Private Sub PictureBoxField558_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField558.Click
        ' Here 558 - 1 = 557 and 557 - 540 = 17, which is the column sent below.
        script.Action(18, 17)
    End Sub
    Private Sub PictureBoxField559_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField559.Click
        ' Here the row equals the column, since 559 - 1 = 558 = 18 * 30 + 18. This is easy to
        ' mistype as (18, 19) when copying handlers.
        script.Action(18, 18)
    End Sub
    ''' <summary>
    ''' The control number ends in 0 but the column is 19, not 20, because 1 is subtracted first:
    ''' 560 - 1 = 559 = 18 * 30 + 19.
    ''' </summary>
    Private Sub PictureBoxField560_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField560.Click
        script.Action(18, 19)
    End Sub
    Private Sub PictureBoxField561_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField561.Click
        ' Control 561 sends (18, 20). Reversed, 18 * 30 + 20 + 1 = 561.
        script.Action(18, 20)
    End Sub
    Private Sub PictureBoxField562_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField562.Click
        ' Here 562 - 1 = 561 and 561 Mod 30 = 21, while 561 \ 30 = 18.
        script.Action(18, 21)
    End Sub
    Private Sub PictureBoxField563_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField563.Click
        script.Action(18, 22)
    End Sub
    Private Sub PictureBoxField564_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField564.Click
        ' The handler does no range check of its own. The pair stays within rows 18 to 26 and
        ' columns 0 to 29 only because each constant is written that way, so a typo here would be
        ' passed on as it stands.
        script.Action(18, 23)
    End Sub
    Private Sub PictureBoxField565_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField565.Click
        ' Control 565 sends (18, 24), since 565 - 1 = 564 = 18 * 30 + 24.
        script.Action(18, 24)
    End Sub
    Private Sub PictureBoxField566_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField566.Click
        ' Control 566 sends (18, 25). The handler for control 596, one row width later, sends (19,
        ' 25).
        script.Action(18, 25)
    End Sub
    Private Sub PictureBoxField567_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField567.Click
        ' Check: 567 - 1 = 566 = 18 * 30 + 26.
        script.Action(18, 26)
    End Sub
    Private Sub PictureBoxField568_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField568.Click
        ' Here 568 - 1 = 567 and 567 - 540 = 27, so this is the twenty-eighth square of row 18.
        script.Action(18, 27)
    End Sub
    Private Sub PictureBoxField569_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField569.Click
        ' Control 569 sends (18, 28), one column short of the row's end at column 29. Control 570
        ' completes the row.
        script.Action(18, 28)
    End Sub
    Private Sub PictureBoxField570_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField570.Click
        ' This is the last square of row 18. Columns stop at 29 because each row has thirty
        ' squares numbered 0 to 29. So 570 - 1 = 569 = 18 * 30 + 29, and the next control begins a
        ' new row.
        script.Action(18, 29)
    End Sub

    ''' <summary>
    ''' Row 19 begins at control 571, which is 19 * 30 + 1. Each row's first control number is one
    ''' more than a multiple of 30.
    ''' </summary>
    Private Sub PictureBoxField571_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField571.Click
        ' Check: 571 - 1 = 570, 570 \ 30 = 19, and 570 Mod 30 = 0.
        script.Action(19, 0)
    End Sub
    ''' <summary>
    ''' The second square of row 19 sits thirty controls after 542, which sent (18, 1). The
    ''' arithmetic is 572 - 1 = 571 = 19 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField572_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField572.Click
        script.Action(19, 1)
    End Sub
    Private Sub PictureBoxField573_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField573.Click
        ' Row 19's base offset is 19 * 30 = 570, so the column is the control number minus 571.
        ' For 573 that gives 2.
        script.Action(19, 2)
    End Sub
    Private Sub PictureBoxField574_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField574.Click
        script.Action(19, 3)
    End Sub
    Private Sub PictureBoxField575_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField575.Click
        ' Reversing the pair gives 19 * 30 + 4 + 1 = 575, which matches the Handles clause.
        script.Action(19, 4)
    End Sub
    Private Sub PictureBoxField576_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField576.Click
        script.Action(19, 5)
    End Sub
    Private Sub PictureBoxField577_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField577.Click
        script.Action(19, 6)
    End Sub
    ''' <summary>
    ''' Controls 578 and 548 differ by 30, and they send (19, 7) and (18, 7): the same column, one
    ''' row apart.
    ''' </summary>
    Private Sub PictureBoxField578_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField578.Click
        script.Action(19, 7)
    End Sub
    Private Sub PictureBoxField579_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField579.Click
        script.Action(19, 8)
    End Sub
    Private Sub PictureBoxField580_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField580.Click
        ' Check: 580 - 1 = 579 = 19 * 30 + 9.
        script.Action(19, 9)
    End Sub
    Private Sub PictureBoxField581_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField581.Click
        ' Control 581 sends (19, 10), since 581 - 1 = 580 = 19 * 30 + 10.
        script.Action(19, 10)
    End Sub
    Private Sub PictureBoxField582_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField582.Click
        script.Action(19, 11)
    End Sub
    Private Sub PictureBoxField583_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField583.Click
        script.Action(19, 12)
    End Sub
    Private Sub PictureBoxField584_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField584.Click
        script.Action(19, 13)
    End Sub
    Private Sub PictureBoxField585_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField585.Click
        script.Action(19, 14)
    End Sub
    Private Sub PictureBoxField586_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField586.Click
        ' Here 586 - 571 = 15, so column 15 of row 19. This is the same column that control 556
        ' sends in row 18.
        script.Action(19, 15)
    End Sub
    Private Sub PictureBoxField587_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField587.Click
        script.Action(19, 16)
    End Sub
    Private Sub PictureBoxField588_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField588.Click
        ' Control 588 sends (19, 17). Reversed, 19 * 30 + 17 + 1 = 588.
        script.Action(19, 17)
    End Sub
    Private Sub PictureBoxField589_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField589.Click
        ' Check: 589 - 1 = 588 = 19 * 30 + 18.
        script.Action(19, 18)
    End Sub
    Private Sub PictureBoxField590_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField590.Click
        ' The row equals the column here: 590 - 1 = 589 = 19 * 30 + 19.
        script.Action(19, 19)
    End Sub
    Private Sub PictureBoxField591_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField591.Click
        script.Action(19, 20)
    End Sub
    Private Sub PictureBoxField592_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField592.Click
        script.Action(19, 21)
    End Sub
    Private Sub PictureBoxField593_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField593.Click
        ' Here 593 - 1 = 592, then 592 \ 30 = 19 and 592 Mod 30 = 22.
        script.Action(19, 22)
    End Sub
    Private Sub PictureBoxField594_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField594.Click
        script.Action(19, 23)
    End Sub
    Private Sub PictureBoxField595_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField595.Click
        ' Control 595 sends (19, 24), thirty controls after 565, which sent (18, 24).
        script.Action(19, 24)
    End Sub
    Private Sub PictureBoxField596_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField596.Click
        script.Action(19, 25)
    End Sub
    Private Sub PictureBoxField597_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField597.Click
        script.Action(19, 26)
    End Sub
    Private Sub PictureBoxField598_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField598.Click
        ' Control 598 sends (19, 27). Reversed, 19 * 30 + 27 + 1 = 598.
        script.Action(19, 27)
    End Sub
    Private Sub PictureBoxField599_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField599.Click
        ' Check: 599 - 1 = 598 = 19 * 30 + 28.
        script.Action(19, 28)
    End Sub
    ''' <summary>
    ''' This is the last square of row 19. Control 600 is a multiple of 30 but still belongs to row
    ''' 19, because the formula subtracts 1 first: 599 \ 30 = 19.
    ''' </summary>
    Private Sub PictureBoxField600_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField600.Click
        ' Each (row, column) pair is sent by exactly one handler in this file. Pasting a handler
        ' without changing its pair would leave two squares sending the same coordinates.
        script.Action(19, 29)
    End Sub

    ''' <summary>
    ''' Row 20 begins at control 601, which is 20 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField601_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField601.Click
        ' Check: 601 - 1 = 600, 600 \ 30 = 20, and 600 Mod 30 = 0.
        script.Action(20, 0)
    End Sub
    Private Sub PictureBoxField602_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField602.Click
        ' The second square of row 20: 602 - 1 = 601 = 20 * 30 + 1. Row 20's base offset is 600,
        ' so each control here sends the control number minus 601 as its column.
        script.Action(20, 1)
    End Sub
    Private Sub PictureBoxField603_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField603.Click
        script.Action(20, 2)
    End Sub
    Private Sub PictureBoxField604_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField604.Click
        script.Action(20, 3)
    End Sub
    Private Sub PictureBoxField605_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField605.Click
        script.Action(20, 4)
    End Sub
    Private Sub PictureBoxField606_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField606.Click
        ' Control 606 sends (20, 5). Reversed, 20 * 30 + 5 + 1 = 606.
        script.Action(20, 5)
    End Sub
    Private Sub PictureBoxField607_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField607.Click
        script.Action(20, 6)
    End Sub
    Private Sub PictureBoxField608_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField608.Click
        script.Action(20, 7)
    End Sub
    Private Sub PictureBoxField609_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField609.Click
        script.Action(20, 8)
    End Sub
    Private Sub PictureBoxField610_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField610.Click
        ' Check: 610 - 1 = 609 = 20 * 30 + 9.
        script.Action(20, 9)
    End Sub
    Private Sub PictureBoxField611_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField611.Click
        ' Here 611 - 601 = 10, so column 10 of row 20, the same column that 551 and 581 send in
        ' the rows above.
        script.Action(20, 10)
    End Sub
    Private Sub PictureBoxField612_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField612.Click
        script.Action(20, 11)
    End Sub
    Private Sub PictureBoxField613_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField613.Click
        script.Action(20, 12)
    End Sub
    Private Sub PictureBoxField614_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField614.Click
        ' The pair rebuilds to 20 * 30 + 13 + 1 = 614, which is the control named in the Handles
        ' clause.
        script.Action(20, 13)
    End Sub
    Private Sub PictureBoxField615_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField615.Click
        script.Action(20, 14)
    End Sub
    Private Sub PictureBoxField616_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField616.Click
        script.Action(20, 15)
    End Sub
    Private Sub PictureBoxField617_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField617.Click
        script.Action(20, 16)
    End Sub
    Private Sub PictureBoxField618_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField618.Click
        script.Action(20, 17)
    End Sub
    Private Sub PictureBoxField619_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField619.Click
        ' Control 619 sends (20, 18), since 619 - 1 = 618 = 20 * 30 + 18.
        script.Action(20, 18)
    End Sub
    Private Sub PictureBoxField620_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField620.Click
        script.Action(20, 19)
    End Sub
    Private Sub PictureBoxField621_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField621.Click
        ' Here the row equals the column, since 621 - 1 = 620 = 20 * 30 + 20.
        script.Action(20, 20)
    End Sub
    Private Sub PictureBoxField622_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField622.Click
        script.Action(20, 21)
    End Sub
    Private Sub PictureBoxField623_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField623.Click
        script.Action(20, 22)
    End Sub
    Private Sub PictureBoxField624_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField624.Click
        ' Here 624 - 601 = 23, so column 23 of row 20.
        script.Action(20, 23)
    End Sub
    Private Sub PictureBoxField625_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField625.Click
        script.Action(20, 24)
    End Sub
    Private Sub PictureBoxField626_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField626.Click
        script.Action(20, 25)
    End Sub
    Private Sub PictureBoxField627_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField627.Click
        script.Action(20, 26)
    End Sub
    Private Sub PictureBoxField628_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField628.Click
        ' Control 628 sends (20, 27). Control 598, thirty numbers earlier, sends (19, 27).
        script.Action(20, 27)
    End Sub
    Private Sub PictureBoxField629_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField629.Click
        ' The second-to-last square of row 20: 629 - 1 = 628 = 20 * 30 + 28.
        script.Action(20, 28)
    End Sub
    Private Sub PictureBoxField630_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField630.Click
        ' This is the last square of row 20: 630 - 1 = 629 = 20 * 30 + 29.
        script.Action(20, 29)
    End Sub

    ''' <summary>
    ''' Row 21 begins at control 631, which is 21 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField631_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField631.Click
        ' Check: 631 - 1 = 630, 630 \ 30 = 21, and 630 Mod 30 = 0.
        script.Action(21, 0)
    End Sub
    Private Sub PictureBoxField632_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField632.Click
        ' Row 21's base offset is 21 * 30 = 630, so control 632 gives 631 - 630 = 1 as its column.
        script.Action(21, 1)
    End Sub
    Private Sub PictureBoxField633_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField633.Click
        script.Action(21, 2)
    End Sub
    Private Sub PictureBoxField634_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField634.Click
        script.Action(21, 3)
    End Sub
    Private Sub PictureBoxField635_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField635.Click
        script.Action(21, 4)
    End Sub
    Private Sub PictureBoxField636_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField636.Click
        ' Control 636 sends (21, 5). Reversed, 21 * 30 + 5 + 1 = 636.
        script.Action(21, 5)
    End Sub
    Private Sub PictureBoxField637_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField637.Click
        script.Action(21, 6)
    End Sub
    Private Sub PictureBoxField638_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField638.Click
        script.Action(21, 7)
    End Sub
    Private Sub PictureBoxField639_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField639.Click
        script.Action(21, 8)
    End Sub
    Private Sub PictureBoxField640_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField640.Click
        ' A round control number again falls on column 9 rather than 10: 640 - 1 = 639 = 21 * 30 +
        ' 9.
        script.Action(21, 9)
    End Sub
    Private Sub PictureBoxField641_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField641.Click
        script.Action(21, 10)
    End Sub
    Private Sub PictureBoxField642_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField642.Click
        script.Action(21, 11)
    End Sub
    Private Sub PictureBoxField643_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField643.Click
        script.Action(21, 12)
    End Sub
    Private Sub PictureBoxField644_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField644.Click
        ' Here 644 - 631 = 13, so column 13 of row 21.
        script.Action(21, 13)
    End Sub
    Private Sub PictureBoxField645_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField645.Click
        ' Check: 645 - 1 = 644 = 21 * 30 + 14, the middle of the row.
        script.Action(21, 14)
    End Sub
    Private Sub PictureBoxField646_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField646.Click
        script.Action(21, 15)
    End Sub
    Private Sub PictureBoxField647_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField647.Click
        script.Action(21, 16)
    End Sub
    Private Sub PictureBoxField648_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField648.Click
        script.Action(21, 17)
    End Sub
    Private Sub PictureBoxField649_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField649.Click
        ' Control 649 sends (21, 18), thirty controls after 619, which sent (20, 18).
        script.Action(21, 18)
    End Sub
    Private Sub PictureBoxField650_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField650.Click
        script.Action(21, 19)
    End Sub
    Private Sub PictureBoxField651_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField651.Click
        script.Action(21, 20)
    End Sub
    Private Sub PictureBoxField652_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField652.Click
        ' Here the row equals the column, since 652 - 1 = 651 = 21 * 30 + 21.
        script.Action(21, 21)
    End Sub
    Private Sub PictureBoxField653_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField653.Click
        script.Action(21, 22)
    End Sub
    Private Sub PictureBoxField654_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField654.Click
        ' Here 654 - 1 = 653, then 653 \ 30 = 21 and 653 Mod 30 = 23.
        script.Action(21, 23)
    End Sub
    Private Sub PictureBoxField655_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField655.Click
        script.Action(21, 24)
    End Sub
    Private Sub PictureBoxField656_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField656.Click
        script.Action(21, 25)
    End Sub
    Private Sub PictureBoxField657_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField657.Click
        script.Action(21, 26)
    End Sub
    Private Sub PictureBoxField658_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField658.Click
        ' Control 658 sends (21, 27). Reversed, 21 * 30 + 27 + 1 = 658.
        script.Action(21, 27)
    End Sub
    Private Sub PictureBoxField659_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField659.Click
        script.Action(21, 28)
    End Sub
    Private Sub PictureBoxField660_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField660.Click
        ' This is the last square of row 21: 660 - 1 = 659 = 21 * 30 + 29.
        script.Action(21, 29)
    End Sub

    ''' <summary>
    ''' Row 22 begins at control 661, which is 22 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField661_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField661.Click
        ' Check: 661 - 1 = 660, 660 \ 30 = 22, and 660 Mod 30 = 0.
        script.Action(22, 0)
    End Sub
    Private Sub PictureBoxField662_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField662.Click
        ' The second square of row 22: 662 - 1 = 661 = 22 * 30 + 1.
        script.Action(22, 1)
    End Sub
    Private Sub PictureBoxField663_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField663.Click
        script.Action(22, 2)
    End Sub
    Private Sub PictureBoxField664_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField664.Click
        script.Action(22, 3)
    End Sub
    Private Sub PictureBoxField665_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField665.Click
        script.Action(22, 4)
    End Sub
    Private Sub PictureBoxField666_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField666.Click
        ' Row 22's base offset is 660, so control 666 gives 666 - 661 = 5 as its column.
        script.Action(22, 5)
    End Sub
    Private Sub PictureBoxField667_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField667.Click
        script.Action(22, 6)
    End Sub
    Private Sub PictureBoxField668_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField668.Click
        script.Action(22, 7)
    End Sub
    Private Sub PictureBoxField669_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField669.Click
        script.Action(22, 8)
    End Sub
    Private Sub PictureBoxField670_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField670.Click
        script.Action(22, 9)
    End Sub
    Private Sub PictureBoxField671_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField671.Click
        ' Control 671 sends (22, 10). Reversed, 22 * 30 + 10 + 1 = 671.
        script.Action(22, 10)
    End Sub
    Private Sub PictureBoxField672_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField672.Click
        script.Action(22, 11)
    End Sub
    Private Sub PictureBoxField673_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField673.Click
        script.Action(22, 12)
    End Sub
    Private Sub PictureBoxField674_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField674.Click
        script.Action(22, 13)
    End Sub
    Private Sub PictureBoxField675_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField675.Click
        ' Check: 675 - 1 = 674 = 22 * 30 + 14.
        script.Action(22, 14)
    End Sub
    Private Sub PictureBoxField676_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField676.Click
        script.Action(22, 15)
    End Sub
    Private Sub PictureBoxField677_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField677.Click
        script.Action(22, 16)
    End Sub
    Private Sub PictureBoxField678_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField678.Click
        script.Action(22, 17)
    End Sub
    Private Sub PictureBoxField679_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField679.Click
        ' Here 679 - 1 = 678 = 22 * 30 + 18, the same column that 649 sends one row up.
        script.Action(22, 18)
    End Sub
    Private Sub PictureBoxField680_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField680.Click
        script.Action(22, 19)
    End Sub
    Private Sub PictureBoxField681_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField681.Click
        script.Action(22, 20)
    End Sub
    Private Sub PictureBoxField682_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField682.Click
        script.Action(22, 21)
    End Sub
    Private Sub PictureBoxField683_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField683.Click
        ' Here the row equals the column, since 683 - 1 = 682 = 22 * 30 + 22.
        script.Action(22, 22)
    End Sub
    Private Sub PictureBoxField684_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField684.Click
        script.Action(22, 23)
    End Sub
    Private Sub PictureBoxField685_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField685.Click
        ' Control 685 sends (22, 24), since 685 - 661 = 24.
        script.Action(22, 24)
    End Sub
    Private Sub PictureBoxField686_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField686.Click
        script.Action(22, 25)
    End Sub
    Private Sub PictureBoxField687_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField687.Click
        script.Action(22, 26)
    End Sub
    Private Sub PictureBoxField688_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField688.Click
        script.Action(22, 27)
    End Sub
    Private Sub PictureBoxField689_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField689.Click
        ' The second-to-last square of row 22. The arithmetic is 689 - 1 = 688, then 688 \ 30 = 22
        ' and 688 Mod 30 = 28.
        script.Action(22, 28)
    End Sub
    Private Sub PictureBoxField690_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField690.Click
        ' This is the last square of row 22: 690 - 1 = 689 = 22 * 30 + 29.
        script.Action(22, 29)
    End Sub

    ''' <summary>
    ''' Row 23 begins at control 691, which is 23 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField691_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField691.Click
        ' Check: 691 - 1 = 690, 690 \ 30 = 23, and 690 Mod 30 = 0.
        script.Action(23, 0)
    End Sub
    Private Sub PictureBoxField692_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField692.Click
        ' Control 692 sends (23, 1). Row 23's base offset is 690, and 692 - 691 = 1.
        script.Action(23, 1)
    End Sub
    Private Sub PictureBoxField693_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField693.Click
        script.Action(23, 2)
    End Sub
    Private Sub PictureBoxField694_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField694.Click
        script.Action(23, 3)
    End Sub
    Private Sub PictureBoxField695_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField695.Click
        script.Action(23, 4)
    End Sub
    Private Sub PictureBoxField696_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField696.Click
        ' Reversed, 23 * 30 + 5 + 1 = 696, which matches the Handles clause.
        script.Action(23, 5)
    End Sub
    Private Sub PictureBoxField697_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField697.Click
        script.Action(23, 6)
    End Sub
    Private Sub PictureBoxField698_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField698.Click
        script.Action(23, 7)
    End Sub
    Private Sub PictureBoxField699_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField699.Click
        script.Action(23, 8)
    End Sub
    Private Sub PictureBoxField700_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField700.Click
        ' Check: 700 - 1 = 699 = 23 * 30 + 9. A round control number does not fall on a round
        ' column.
        script.Action(23, 9)
    End Sub
    Private Sub PictureBoxField701_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField701.Click
        script.Action(23, 10)
    End Sub
    Private Sub PictureBoxField702_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField702.Click
        ' Here 702 - 1 = 701 = 23 * 30 + 11. Control 672, one row width earlier, sends (22, 11).
        script.Action(23, 11)
    End Sub
    Private Sub PictureBoxField703_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField703.Click
        script.Action(23, 12)
    End Sub
    Private Sub PictureBoxField704_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField704.Click
        script.Action(23, 13)
    End Sub
    Private Sub PictureBoxField705_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField705.Click
        script.Action(23, 14)
    End Sub
    Private Sub PictureBoxField706_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField706.Click
        script.Action(23, 15)
    End Sub
    Private Sub PictureBoxField707_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField707.Click
        ' Control 707 sends (23, 16), since 707 - 691 = 16.
        script.Action(23, 16)
    End Sub
    Private Sub PictureBoxField708_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField708.Click
        script.Action(23, 17)
    End Sub
    Private Sub PictureBoxField709_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField709.Click
        script.Action(23, 18)
    End Sub
    Private Sub PictureBoxField710_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField710.Click
        script.Action(23, 19)
    End Sub
    Private Sub PictureBoxField711_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField711.Click
        script.Action(23, 20)
    End Sub
    Private Sub PictureBoxField712_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField712.Click
        ' Here 712 - 1 = 711, then 711 \ 30 = 23 and 711 Mod 30 = 21.
        script.Action(23, 21)
    End Sub
    Private Sub PictureBoxField713_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField713.Click
        script.Action(23, 22)
    End Sub
    Private Sub PictureBoxField714_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField714.Click
        ' Here the row equals the column, since 714 - 1 = 713 = 23 * 30 + 23.
        script.Action(23, 23)
    End Sub
    Private Sub PictureBoxField715_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField715.Click
        script.Action(23, 24)
    End Sub
    Private Sub PictureBoxField716_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField716.Click
        script.Action(23, 25)
    End Sub
    Private Sub PictureBoxField717_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField717.Click
        ' Control 717 sends (23, 26). Reversed, 23 * 30 + 26 + 1 = 717.
        script.Action(23, 26)
    End Sub
    Private Sub PictureBoxField718_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField718.Click
        script.Action(23, 27)
    End Sub
    Private Sub PictureBoxField719_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField719.Click
        ' Control 719 sends (23, 28), one column before the end of row 23 at column 29.
        script.Action(23, 28)
    End Sub
    Private Sub PictureBoxField720_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField720.Click
        ' This is the last square of row 23: 720 - 1 = 719 = 23 * 30 + 29.
        script.Action(23, 29)
    End Sub

    ''' <summary>
    ''' Row 24 begins at control 721, which is 24 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField721_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField721.Click
        ' Check: 721 - 1 = 720, 720 \ 30 = 24, and 720 Mod 30 = 0.
        script.Action(24, 0)
    End Sub
    Private Sub PictureBoxField722_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField722.Click
        ' The second square of row 24: 722 - 1 = 721 = 24 * 30 + 1. Row 24's base offset is 720.
        script.Action(24, 1)
    End Sub
    Private Sub PictureBoxField723_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField723.Click
        script.Action(24, 2)
    End Sub
    Private Sub PictureBoxField724_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField724.Click
        script.Action(24, 3)
    End Sub
    Private Sub PictureBoxField725_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField725.Click
        script.Action(24, 4)
    End Sub
    Private Sub PictureBoxField726_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField726.Click
        script.Action(24, 5)
    End Sub
    Private Sub PictureBoxField727_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField727.Click
        ' Control 727 sends (24, 6), since 727 - 721 = 6.
        script.Action(24, 6)
    End Sub
    Private Sub PictureBoxField728_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField728.Click
        script.Action(24, 7)
    End Sub
    Private Sub PictureBoxField729_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField729.Click
        script.Action(24, 8)
    End Sub
    Private Sub PictureBoxField730_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField730.Click
        script.Action(24, 9)
    End Sub
    Private Sub PictureBoxField731_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField731.Click
        ' Reversed, 24 * 30 + 10 + 1 = 731, which matches the control in the Handles clause.
        script.Action(24, 10)
    End Sub
    Private Sub PictureBoxField732_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField732.Click
        script.Action(24, 11)
    End Sub
    Private Sub PictureBoxField733_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField733.Click
        script.Action(24, 12)
    End Sub
    Private Sub PictureBoxField734_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField734.Click
        script.Action(24, 13)
    End Sub
    Private Sub PictureBoxField735_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField735.Click
        ' Check: 735 - 1 = 734 = 24 * 30 + 14.
        script.Action(24, 14)
    End Sub
    Private Sub PictureBoxField736_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField736.Click
        script.Action(24, 15)
    End Sub
    Private Sub PictureBoxField737_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField737.Click
        script.Action(24, 16)
    End Sub
    Private Sub PictureBoxField738_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField738.Click
        ' Here 738 - 1 = 737 = 24 * 30 + 17. Control 708, thirty numbers earlier, sends (23, 17).
        script.Action(24, 17)
    End Sub
    Private Sub PictureBoxField739_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField739.Click
        script.Action(24, 18)
    End Sub
    Private Sub PictureBoxField740_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField740.Click
        script.Action(24, 19)
    End Sub
    Private Sub PictureBoxField741_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField741.Click
        script.Action(24, 20)
    End Sub
    Private Sub PictureBoxField742_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField742.Click
        script.Action(24, 21)
    End Sub
    Private Sub PictureBoxField743_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField743.Click
        ' Control 743 sends (24, 22), since 743 - 721 = 22.
        script.Action(24, 22)
    End Sub
    Private Sub PictureBoxField744_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField744.Click
        script.Action(24, 23)
    End Sub
    Private Sub PictureBoxField745_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField745.Click
        ' Here the row equals the column, since 745 - 1 = 744 = 24 * 30 + 24.
        script.Action(24, 24)
    End Sub
    Private Sub PictureBoxField746_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField746.Click
        script.Action(24, 25)
    End Sub
    Private Sub PictureBoxField747_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField747.Click
        script.Action(24, 26)
    End Sub
    Private Sub PictureBoxField748_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField748.Click
        ' Here 748 - 1 = 747, then 747 \ 30 = 24 and 747 Mod 30 = 27.
        script.Action(24, 27)
    End Sub
    Private Sub PictureBoxField749_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField749.Click
        script.Action(24, 28)
    End Sub
    Private Sub PictureBoxField750_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField750.Click
        ' This is the last square of row 24: 750 - 1 = 749 = 24 * 30 + 29.
        script.Action(24, 29)
    End Sub

    ''' <summary>
    ''' Row 25 begins at control 751, which is 25 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField751_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField751.Click
        ' Check: 751 - 1 = 750, 750 \ 30 = 25, and 750 Mod 30 = 0.
        script.Action(25, 0)
    End Sub
    Private Sub PictureBoxField752_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField752.Click
        ' Row 25's base offset is 25 * 30 = 750, so control 752 gives 752 - 751 = 1 as its column.
        script.Action(25, 1)
    End Sub
    Private Sub PictureBoxField753_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField753.Click
        script.Action(25, 2)
    End Sub
    Private Sub PictureBoxField754_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField754.Click
        script.Action(25, 3)
    End Sub
    Private Sub PictureBoxField755_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField755.Click
        script.Action(25, 4)
    End Sub
    Private Sub PictureBoxField756_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField756.Click
        script.Action(25, 5)
    End Sub
    Private Sub PictureBoxField757_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField757.Click
        ' Control 757 sends (25, 6). Reversed, 25 * 30 + 6 + 1 = 757.
        script.Action(25, 6)
    End Sub
    Private Sub PictureBoxField758_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField758.Click
        script.Action(25, 7)
    End Sub
    Private Sub PictureBoxField759_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField759.Click
        script.Action(25, 8)
    End Sub
    Private Sub PictureBoxField760_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField760.Click
        script.Action(25, 9)
    End Sub
    Private Sub PictureBoxField761_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField761.Click
        script.Action(25, 10)
    End Sub
    Private Sub PictureBoxField762_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField762.Click
        script.Action(25, 11)
    End Sub
    Private Sub PictureBoxField763_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField763.Click
        ' Here 763 - 1 = 762 = 25 * 30 + 12, the same column that 733 sends in row 24.
        script.Action(25, 12)
    End Sub
    Private Sub PictureBoxField764_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField764.Click
        script.Action(25, 13)
    End Sub
    Private Sub PictureBoxField765_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField765.Click
        ' Check: 765 - 1 = 764 = 25 * 30 + 14.
        script.Action(25, 14)
    End Sub
    Private Sub PictureBoxField766_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField766.Click
        script.Action(25, 15)
    End Sub
    Private Sub PictureBoxField767_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField767.Click
        script.Action(25, 16)
    End Sub
    Private Sub PictureBoxField768_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField768.Click
        ' Control 768 sends (25, 17), since 768 - 751 = 17.
        script.Action(25, 17)
    End Sub
    Private Sub PictureBoxField769_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField769.Click
        script.Action(25, 18)
    End Sub
    Private Sub PictureBoxField770_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField770.Click
        script.Action(25, 19)
    End Sub
    Private Sub PictureBoxField771_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField771.Click
        script.Action(25, 20)
    End Sub
    Private Sub PictureBoxField772_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField772.Click
        script.Action(25, 21)
    End Sub
    Private Sub PictureBoxField773_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField773.Click
        script.Action(25, 22)
    End Sub
    Private Sub PictureBoxField774_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField774.Click
        ' Here 774 - 1 = 773, then 773 \ 30 = 25 and 773 Mod 30 = 23.
        script.Action(25, 23)
    End Sub
    Private Sub PictureBoxField775_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField775.Click
        script.Action(25, 24)
    End Sub
    Private Sub PictureBoxField776_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField776.Click
        ' Here the row equals the column, since 776 - 1 = 775 = 25 * 30 + 25.
        script.Action(25, 25)
    End Sub
    Private Sub PictureBoxField777_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField777.Click
        script.Action(25, 26)
    End Sub
    Private Sub PictureBoxField778_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField778.Click
        script.Action(25, 27)
    End Sub
    Private Sub PictureBoxField779_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField779.Click
        ' Control 779 sends (25, 28). Reversed, 25 * 30 + 28 + 1 = 779.
        script.Action(25, 28)
    End Sub
    Private Sub PictureBoxField780_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField780.Click
        ' This is the last square of row 25: 780 - 1 = 779 = 25 * 30 + 29.
        script.Action(25, 29)
    End Sub

    ''' <summary>
    ''' Row 26 begins at control 781, which is 26 * 30 + 1. It is the last row whose handlers are in
    ''' this file.
    ''' </summary>
    Private Sub PictureBoxField781_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField781.Click
        ' Check: 781 - 1 = 780, 780 \ 30 = 26, and 780 Mod 30 = 0.
        script.Action(26, 0)
    End Sub
    Private Sub PictureBoxField782_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField782.Click
        ' The second square of row 26: 782 - 1 = 781 = 26 * 30 + 1. Row 26's base offset is 780.
        script.Action(26, 1)
    End Sub
    Private Sub PictureBoxField783_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField783.Click
        script.Action(26, 2)
    End Sub
    Private Sub PictureBoxField784_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField784.Click
        script.Action(26, 3)
    End Sub
    Private Sub PictureBoxField785_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField785.Click
        script.Action(26, 4)
    End Sub
    Private Sub PictureBoxField786_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField786.Click
        ' Control 786 sends (26, 5), since 786 - 781 = 5, the same column as 756 in row 25.
        script.Action(26, 5)
    End Sub
    Private Sub PictureBoxField787_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField787.Click
        script.Action(26, 6)
    End Sub
    Private Sub PictureBoxField788_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField788.Click
        script.Action(26, 7)
    End Sub
    Private Sub PictureBoxField789_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField789.Click
        script.Action(26, 8)
    End Sub
    Private Sub PictureBoxField790_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField790.Click
        script.Action(26, 9)
    End Sub
    Private Sub PictureBoxField791_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField791.Click
        ' Reversed, 26 * 30 + 10 + 1 = 791, which matches the Handles clause.
        script.Action(26, 10)
    End Sub
    Private Sub PictureBoxField792_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField792.Click
        script.Action(26, 11)
    End Sub
    Private Sub PictureBoxField793_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField793.Click
        script.Action(26, 12)
    End Sub
    Private Sub PictureBoxField794_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField794.Click
        script.Action(26, 13)
    End Sub
    Private Sub PictureBoxField795_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField795.Click
        ' Check: 795 - 1 = 794 = 26 * 30 + 14.
        script.Action(26, 14)
    End Sub
    Private Sub PictureBoxField796_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField796.Click
        script.Action(26, 15)
    End Sub
    Private Sub PictureBoxField797_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField797.Click
        script.Action(26, 16)
    End Sub
    Private Sub PictureBoxField798_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField798.Click
        ' Here 798 - 1 = 797 = 26 * 30 + 17. The control number ends in 8, but the column is 17.
        script.Action(26, 17)
    End Sub
    Private Sub PictureBoxField799_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField799.Click
        script.Action(26, 18)
    End Sub
    Private Sub PictureBoxField800_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField800.Click
        script.Action(26, 19)
    End Sub
    Private Sub PictureBoxField801_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField801.Click
        script.Action(26, 20)
    End Sub
    Private Sub PictureBoxField802_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField802.Click
        script.Action(26, 21)
    End Sub
    Private Sub PictureBoxField803_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField803.Click
        ' Control 803 sends (26, 22), thirty controls after 773, which sent (25, 22).
        script.Action(26, 22)
    End Sub
    Private Sub PictureBoxField804_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField804.Click
        script.Action(26, 23)
    End Sub
    Private Sub PictureBoxField805_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField805.Click
        script.Action(26, 24)
    End Sub
    Private Sub PictureBoxField806_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField806.Click
        script.Action(26, 25)
    End Sub
    Private Sub PictureBoxField807_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField807.Click
        ' Here the row equals the column, since 807 - 1 = 806 = 26 * 30 + 26.
        script.Action(26, 26)
    End Sub
    Private Sub PictureBoxField808_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField808.Click
        script.Action(26, 27)
    End Sub
    ''' <summary>
    ''' Controls 809 and 779 differ by one row width, and they send (26, 28) and (25, 28): the same
    ''' column in neighbouring rows.
    ''' </summary>
    Private Sub PictureBoxField809_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField809.Click
        ' Check: 809 - 1 = 808 = 26 * 30 + 28.
        script.Action(26, 28)
    End Sub
    ''' <summary>
    ''' This is the last square in this file. 810 - 1 = 809 = 26 * 30 + 29, so this file covers rows
    ''' 18 to 26 with 30 columns each, 270 handlers from control 541 to control 810.
    ''' </summary>
    Private Sub PictureBoxField810_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField810.Click
        ' script.Action runs on the UI thread inside the Click event, so the form stays
        ' unresponsive until the call returns. The same holds for every handler above.
        script.Action(26, 29)
    End Sub

End Class
