' Sends mouse-over events from the picture boxes numbered 498 through 716 to ShowUnitInfo, and
' each handler passes its own square's fixed pair of numbers. The pair for control N is ((N - 1) \
' 30, (N - 1) Mod 30), so the pairs in this file run from (16, 17) to (23, 25) across groups of 30
' squares. The handlers keep no state and ignore sender and e, so the Handles clause alone decides
' which pair a control reports. Controls 668 and 683 are the exceptions: they call ShowUnitInfo
' and then ShowBaseInfo, both with the same pair, (22, 7) and (22, 22).
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler in this file maps control number N to the pair ((N - 1) \ 30, (N - 1) Mod 30).
    ''' Here 498 - 1 = 497, so 497 \ 30 = 16 and 497 Mod 30 = 17. Nothing works the pair out at run
    ''' time, so a control that is renumbered or moved in the designer needs its pair changed by
    ''' hand.
    ''' </summary>
    Private Sub PictureBoxField498_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField498.MouseEnter
        ' The coordinates are literals, and sender is not used. This handler therefore always
        ' reports square (16, 17), whichever control raised the event.
        ShowUnitInfo(16, 17)
    End Sub

    ''' <summary>
    ''' Control 499 gives 499 - 1 = 498, and then 498 \ 30 = 16 and 498 Mod 30 = 18. The formula
    ''' also runs backwards: 30 * 16 + 18 + 1 = 499. That gives a quick check on any pair in this
    ''' file after an edit.
    ''' </summary>
    Private Sub PictureBoxField499_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField499.MouseEnter
        ' The two numbers are plain literals and nothing checks them against the control number. A
        ' typo here would make this control pass another square's pair, and no compile-time or
        ' run-time error would point to it.
        ShowUnitInfo(16, 18)
    End Sub

    ''' <summary>
    ''' The Handles clause binds this method to the control's MouseEnter event, and the method name
    ''' plays no part in the binding. Visual Basic accepts the clause only for a WithEvents
    ''' variable. Renaming the method leaves the binding intact, while renaming the control means
    ''' changing the clause too.
    ''' </summary>
    Private Sub PictureBoxField500_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField500.MouseEnter
        ' For control 500: 500 - 1 = 499, then 499 \ 30 = 16 and 499 Mod 30 = 19.
        ShowUnitInfo(16, 19)
    End Sub

    ''' <summary>
    ''' MouseEnter is raised each time the pointer crosses into the control, so this call runs again
    ''' on every entry. Moving the pointer around inside the control raises no further MouseEnter.
    ''' </summary>
    Private Sub PictureBoxField501_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField501.MouseEnter
        ShowUnitInfo(16, 20)
    End Sub

    ''' <summary>
    ''' Neither sender nor e is read, so the whole effect of this handler is the single call below.
    ''' For control 502: 501 \ 30 = 16 and 501 Mod 30 = 21.
    ''' </summary>
    Private Sub PictureBoxField502_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField502.MouseEnter
        ShowUnitInfo(16, 21)
    End Sub

    ''' <summary>
    ''' Across this file the first number stays between 16 and 23 and the second between 0 and 29.
    ''' For control 503, 502 \ 30 = 16 and 502 Mod 30 = 22.
    ''' </summary>
    Private Sub PictureBoxField503_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField503.MouseEnter
        ShowUnitInfo(16, 22)
    End Sub

    Private Sub PictureBoxField504_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField504.MouseEnter
        ShowUnitInfo(16, 23)
    End Sub

    Private Sub PictureBoxField505_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField505.MouseEnter
        ShowUnitInfo(16, 24)
    End Sub

    ''' <summary>
    ''' Group 16 starts at control 481, because 480 \ 30 = 16 with remainder 0. Inside that group
    ''' the second number is N - 481, so control 506 gives 25, which agrees with 505 Mod 30 = 25.
    ''' </summary>
    Private Sub PictureBoxField506_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField506.MouseEnter
        ShowUnitInfo(16, 25)
    End Sub

    Private Sub PictureBoxField507_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField507.MouseEnter
        ShowUnitInfo(16, 26)
    End Sub

    ''' <summary>
    ''' For control 508: 508 - 1 = 507, then 507 \ 30 = 16 and 507 Mod 30 = 27. Two more squares
    ''' come before the second number wraps.
    ''' </summary>
    Private Sub PictureBoxField508_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField508.MouseEnter
        ShowUnitInfo(16, 27)
    End Sub

    Private Sub PictureBoxField509_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField509.MouseEnter
        ShowUnitInfo(16, 28)
    End Sub

    ''' <summary>
    ''' Control 510 ends group 16, since 509 \ 30 = 16 and 509 Mod 30 = 29. Even though 510 is a
    ''' multiple of 30, the first number is still 16, because the formula subtracts 1 before it
    ''' divides.
    ''' </summary>
    Private Sub PictureBoxField510_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField510.MouseEnter
        ShowUnitInfo(16, 29)
    End Sub

    ''' <summary>
    ''' Control 511 starts a new group of 30. The second number wraps from 29 back to 0 and the
    ''' first number goes up by one: 510 \ 30 = 17 and 510 Mod 30 = 0. Each pair is a literal, so a
    ''' slip here affects only this square, and no other handler exposes it.
    ''' </summary>
    Private Sub PictureBoxField511_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField511.MouseEnter
        ' The order of the arguments matters. Swapped, this call would pass (0, 17), and no
        ' handler in this file uses a first number below 16.
        ShowUnitInfo(17, 0)
    End Sub

    Private Sub PictureBoxField512_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField512.MouseEnter
        ' Group 17 covers controls 511 to 540, so its second number is N - 511. Control 512
        ' therefore gives (17, 1), matching 511 \ 30 = 17 and 511 Mod 30 = 1.
        ShowUnitInfo(17, 1)
    End Sub

    Private Sub PictureBoxField513_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField513.MouseEnter
        ShowUnitInfo(17, 2)
    End Sub

    Private Sub PictureBoxField514_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField514.MouseEnter
        ' For control 514: 513 \ 30 = 17 and 513 Mod 30 = 3.
        ShowUnitInfo(17, 3)
    End Sub

    Private Sub PictureBoxField515_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField515.MouseEnter
        ShowUnitInfo(17, 4)
    End Sub

    Private Sub PictureBoxField516_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField516.MouseEnter
        ShowUnitInfo(17, 5)
    End Sub

    Private Sub PictureBoxField517_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField517.MouseEnter
        ShowUnitInfo(17, 6)
    End Sub

    ''' <summary>
    ''' The Handles clause names one control. If a second control were added to the clause, it would
    ''' also report (17, 7), because the body never looks at sender.
    ''' </summary>
    Private Sub PictureBoxField518_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField518.MouseEnter
        ShowUnitInfo(17, 7)
    End Sub

    Private Sub PictureBoxField519_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField519.MouseEnter
        ShowUnitInfo(17, 8)
    End Sub

    Private Sub PictureBoxField520_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField520.MouseEnter
        ShowUnitInfo(17, 9)
    End Sub

    Private Sub PictureBoxField521_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField521.MouseEnter
        ' For control 521: 520 \ 30 = 17, since 17 * 30 = 510, and the remainder is 520 - 510 =
        ' 10.
        ShowUnitInfo(17, 10)
    End Sub

    Private Sub PictureBoxField522_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField522.MouseEnter
        ShowUnitInfo(17, 11)
    End Sub

    Private Sub PictureBoxField523_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField523.MouseEnter
        ShowUnitInfo(17, 12)
    End Sub

    Private Sub PictureBoxField524_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField524.MouseEnter
        ShowUnitInfo(17, 13)
    End Sub

    Private Sub PictureBoxField525_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField525.MouseEnter
        ' Working backwards, 30 * 17 + 14 + 1 = 525, which is the control number in the Handles
        ' clause above.
        ShowUnitInfo(17, 14)
    End Sub

    Private Sub PictureBoxField526_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField526.MouseEnter
        ShowUnitInfo(17, 15)
    End Sub

    Private Sub PictureBoxField527_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField527.MouseEnter
        ShowUnitInfo(17, 16)
    End Sub

    Private Sub PictureBoxField528_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField528.MouseEnter
        ' Here both numbers are equal: 527 \ 30 = 17 and 527 Mod 30 = 17. That happens exactly
        ' when N = 31 * k + 1. In this file those controls are 528, 559, 590, 621, 652, 683 and
        ' 714.
        ShowUnitInfo(17, 17)
    End Sub

    Private Sub PictureBoxField529_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField529.MouseEnter
        ShowUnitInfo(17, 18)
    End Sub

    Private Sub PictureBoxField530_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField530.MouseEnter
        ShowUnitInfo(17, 19)
    End Sub

    Private Sub PictureBoxField531_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField531.MouseEnter
        ' For control 531: 530 \ 30 = 17 and 530 Mod 30 = 20.
        ShowUnitInfo(17, 20)
    End Sub

    Private Sub PictureBoxField532_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField532.MouseEnter
        ShowUnitInfo(17, 21)
    End Sub

    Private Sub PictureBoxField533_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField533.MouseEnter
        ShowUnitInfo(17, 22)
    End Sub

    Private Sub PictureBoxField534_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField534.MouseEnter
        ' The handler is Private, so code outside FormGame cannot call it directly. It runs
        ' through the MouseEnter binding or through a call made inside the class.
        ShowUnitInfo(17, 23)
    End Sub

    Private Sub PictureBoxField535_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField535.MouseEnter
        ShowUnitInfo(17, 24)
    End Sub

    Private Sub PictureBoxField536_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField536.MouseEnter
        ShowUnitInfo(17, 25)
    End Sub

    Private Sub PictureBoxField537_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField537.MouseEnter
        ' For control 537: 536 \ 30 = 17 and 536 Mod 30 = 26.
        ShowUnitInfo(17, 26)
    End Sub

    Private Sub PictureBoxField538_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField538.MouseEnter
        ShowUnitInfo(17, 27)
    End Sub

    Private Sub PictureBoxField539_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField539.MouseEnter
        ' For control 539: 538 \ 30 = 17 and 538 Mod 30 = 28. Only one more square remains in
        ' group 17.
        ShowUnitInfo(17, 28)
    End Sub

    ''' <summary>
    ''' Control 540 holds the largest second number, 29, because 539 Mod 30 = 29. The next control
    ''' wraps back to 0.
    ''' </summary>
    Private Sub PictureBoxField540_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField540.MouseEnter
        ' Working backwards, 30 * 17 + 29 + 1 = 540, which confirms this pair.
        ShowUnitInfo(17, 29)
    End Sub

    ''' <summary>
    ''' Control 541 starts the group whose first number is 18: 540 \ 30 = 18 and 540 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField541_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField541.MouseEnter
        ' Working backwards, 30 * 18 + 0 + 1 = 541, which matches the control in the Handles
        ' clause.
        ShowUnitInfo(18, 0)
    End Sub

    Private Sub PictureBoxField542_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField542.MouseEnter
        ' Group 18 covers controls 541 to 570, so its second number is N - 541. For control 542,
        ' 541 \ 30 = 18 and 541 Mod 30 = 1.
        ShowUnitInfo(18, 1)
    End Sub

    Private Sub PictureBoxField543_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField543.MouseEnter
        ShowUnitInfo(18, 2)
    End Sub

    Private Sub PictureBoxField544_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField544.MouseEnter
        ShowUnitInfo(18, 3)
    End Sub

    Private Sub PictureBoxField545_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField545.MouseEnter
        ' Eighteen full groups of 30 end at 540, and 544 - 540 = 4. So control 545 passes (18, 4).
        ShowUnitInfo(18, 4)
    End Sub

    Private Sub PictureBoxField546_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField546.MouseEnter
        ShowUnitInfo(18, 5)
    End Sub

    Private Sub PictureBoxField547_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField547.MouseEnter
        ShowUnitInfo(18, 6)
    End Sub

    Private Sub PictureBoxField548_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField548.MouseEnter
        ' For control 548: 547 \ 30 = 18 and 547 Mod 30 = 7. Square (22, 7), four groups later,
        ' has the same second number, but here ShowUnitInfo is called alone.
        ShowUnitInfo(18, 7)
    End Sub

    Private Sub PictureBoxField549_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField549.MouseEnter
        ShowUnitInfo(18, 8)
    End Sub

    Private Sub PictureBoxField550_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField550.MouseEnter
        ShowUnitInfo(18, 9)
    End Sub

    Private Sub PictureBoxField551_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField551.MouseEnter
        ' For control 551: 550 \ 30 = 18 and 550 Mod 30 = 10.
        ShowUnitInfo(18, 10)
    End Sub

    Private Sub PictureBoxField552_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField552.MouseEnter
        ShowUnitInfo(18, 11)
    End Sub

    Private Sub PictureBoxField553_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField553.MouseEnter
        ShowUnitInfo(18, 12)
    End Sub

    Private Sub PictureBoxField554_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField554.MouseEnter
        ShowUnitInfo(18, 13)
    End Sub

    Private Sub PictureBoxField555_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField555.MouseEnter
        ShowUnitInfo(18, 14)
    End Sub

    Private Sub PictureBoxField556_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField556.MouseEnter
        ' Working backwards, 30 * 18 + 15 + 1 = 556, which confirms (18, 15) for this control.
        ShowUnitInfo(18, 15)
    End Sub

    Private Sub PictureBoxField557_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField557.MouseEnter
        ShowUnitInfo(18, 16)
    End Sub

    Private Sub PictureBoxField558_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField558.MouseEnter
        ShowUnitInfo(18, 17)
    End Sub

    ''' <summary>
    ''' For control 559: 558 \ 30 = 18 and 558 Mod 30 = 18, so both numbers are equal, as at control
    ''' 528 one group earlier.
    ''' </summary>
    Private Sub PictureBoxField559_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField559.MouseEnter
        ShowUnitInfo(18, 18)
    End Sub

    Private Sub PictureBoxField560_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField560.MouseEnter
        ShowUnitInfo(18, 19)
    End Sub

    Private Sub PictureBoxField561_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField561.MouseEnter
        ShowUnitInfo(18, 20)
    End Sub

    ''' <summary>
    ''' sender arrives as Object and is never cast or compared, so the call is the same whichever
    ''' control raised the event. For control 562, 561 \ 30 = 18 and 561 Mod 30 = 21.
    ''' </summary>
    Private Sub PictureBoxField562_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField562.MouseEnter
        ShowUnitInfo(18, 21)
    End Sub

    Private Sub PictureBoxField563_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField563.MouseEnter
        ShowUnitInfo(18, 22)
    End Sub

    Private Sub PictureBoxField564_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField564.MouseEnter
        ShowUnitInfo(18, 23)
    End Sub

    Private Sub PictureBoxField565_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField565.MouseEnter
        ShowUnitInfo(18, 24)
    End Sub

    Private Sub PictureBoxField566_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField566.MouseEnter
        ' For control 566: 565 \ 30 = 18 and 565 Mod 30 = 25.
        ShowUnitInfo(18, 25)
    End Sub

    Private Sub PictureBoxField567_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField567.MouseEnter
        ShowUnitInfo(18, 26)
    End Sub

    Private Sub PictureBoxField568_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField568.MouseEnter
        ShowUnitInfo(18, 27)
    End Sub

    Private Sub PictureBoxField569_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField569.MouseEnter
        ShowUnitInfo(18, 28)
    End Sub

    ''' <summary>
    ''' Control 570 closes group 18, since 569 \ 30 = 18 and 569 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField570_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField570.MouseEnter
        ShowUnitInfo(18, 29)
    End Sub

    ''' <summary>
    ''' Control 571 starts the group whose first number is 19: 570 \ 30 = 19 and 570 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField571_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField571.MouseEnter
        ShowUnitInfo(19, 0)
    End Sub

    Private Sub PictureBoxField572_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField572.MouseEnter
        ' Group 19 covers controls 571 to 600. For control 572, 571 \ 30 = 19 and 571 Mod 30 = 1.
        ShowUnitInfo(19, 1)
    End Sub

    Private Sub PictureBoxField573_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField573.MouseEnter
        ShowUnitInfo(19, 2)
    End Sub

    Private Sub PictureBoxField574_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField574.MouseEnter
        ShowUnitInfo(19, 3)
    End Sub

    Private Sub PictureBoxField575_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField575.MouseEnter
        ' For control 575: 574 - 570 = 4, so the pair is (19, 4).
        ShowUnitInfo(19, 4)
    End Sub

    Private Sub PictureBoxField576_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField576.MouseEnter
        ShowUnitInfo(19, 5)
    End Sub

    Private Sub PictureBoxField577_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField577.MouseEnter
        ShowUnitInfo(19, 6)
    End Sub

    Private Sub PictureBoxField578_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField578.MouseEnter
        ShowUnitInfo(19, 7)
    End Sub

    Private Sub PictureBoxField579_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField579.MouseEnter
        ' For control 579: 578 \ 30 = 19 and 578 Mod 30 = 8.
        ShowUnitInfo(19, 8)
    End Sub

    Private Sub PictureBoxField580_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField580.MouseEnter
        ShowUnitInfo(19, 9)
    End Sub

    Private Sub PictureBoxField581_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField581.MouseEnter
        ShowUnitInfo(19, 10)
    End Sub

    Private Sub PictureBoxField582_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField582.MouseEnter
        ' For control 582: 581 \ 30 = 19 and 581 Mod 30 = 11.
        ShowUnitInfo(19, 11)
    End Sub

    Private Sub PictureBoxField583_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField583.MouseEnter
        ShowUnitInfo(19, 12)
    End Sub

    Private Sub PictureBoxField584_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField584.MouseEnter
        ShowUnitInfo(19, 13)
    End Sub

    Private Sub PictureBoxField585_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField585.MouseEnter
        ShowUnitInfo(19, 14)
    End Sub

    Private Sub PictureBoxField586_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField586.MouseEnter
        ' Working backwards, 30 * 19 + 15 + 1 = 586, which matches the Handles clause.
        ShowUnitInfo(19, 15)
    End Sub

    Private Sub PictureBoxField587_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField587.MouseEnter
        ShowUnitInfo(19, 16)
    End Sub

    Private Sub PictureBoxField588_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField588.MouseEnter
        ShowUnitInfo(19, 17)
    End Sub

    Private Sub PictureBoxField589_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField589.MouseEnter
        ShowUnitInfo(19, 18)
    End Sub

    Private Sub PictureBoxField590_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField590.MouseEnter
        ' For control 590: 589 \ 30 = 19 and 589 Mod 30 = 19, another square whose two numbers are
        ' equal.
        ShowUnitInfo(19, 19)
    End Sub

    Private Sub PictureBoxField591_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField591.MouseEnter
        ShowUnitInfo(19, 20)
    End Sub

    Private Sub PictureBoxField592_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField592.MouseEnter
        ShowUnitInfo(19, 21)
    End Sub

    Private Sub PictureBoxField593_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField593.MouseEnter
        ' For control 593: 592 \ 30 = 19 and 592 Mod 30 = 22.
        ShowUnitInfo(19, 22)
    End Sub

    Private Sub PictureBoxField594_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField594.MouseEnter
        ShowUnitInfo(19, 23)
    End Sub

    Private Sub PictureBoxField595_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField595.MouseEnter
        ShowUnitInfo(19, 24)
    End Sub

    Private Sub PictureBoxField596_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField596.MouseEnter
        ShowUnitInfo(19, 25)
    End Sub

    Private Sub PictureBoxField597_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField597.MouseEnter
        ' For control 597: 596 \ 30 = 19 and 596 Mod 30 = 26.
        ShowUnitInfo(19, 26)
    End Sub

    Private Sub PictureBoxField598_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField598.MouseEnter
        ShowUnitInfo(19, 27)
    End Sub

    Private Sub PictureBoxField599_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField599.MouseEnter
        ShowUnitInfo(19, 28)
    End Sub

    ''' <summary>
    ''' Control 600 ends group 19, since 599 \ 30 = 19 and 599 Mod 30 = 29. Dividing 600 itself
    ''' without first subtracting 1 would give (20, 0), which is the pair that belongs to control
    ''' 601.
    ''' </summary>
    Private Sub PictureBoxField600_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField600.MouseEnter
        ShowUnitInfo(19, 29)
    End Sub

    ''' <summary>
    ''' Control 601 starts the group whose first number is 20: 600 \ 30 = 20 and 600 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField601_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField601.MouseEnter
        ShowUnitInfo(20, 0)
    End Sub

    Private Sub PictureBoxField602_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField602.MouseEnter
        ' For control 602: 601 \ 30 = 20 and 601 Mod 30 = 1. Group 20 covers controls 601 to 630.
        ShowUnitInfo(20, 1)
    End Sub

    Private Sub PictureBoxField603_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField603.MouseEnter
        ShowUnitInfo(20, 2)
    End Sub

    Private Sub PictureBoxField604_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField604.MouseEnter
        ShowUnitInfo(20, 3)
    End Sub

    Private Sub PictureBoxField605_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField605.MouseEnter
        ShowUnitInfo(20, 4)
    End Sub

    Private Sub PictureBoxField606_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField606.MouseEnter
        ' For control 606: 605 - 600 = 5, which gives (20, 5).
        ShowUnitInfo(20, 5)
    End Sub

    Private Sub PictureBoxField607_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField607.MouseEnter
        ShowUnitInfo(20, 6)
    End Sub

    Private Sub PictureBoxField608_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField608.MouseEnter
        ShowUnitInfo(20, 7)
    End Sub

    Private Sub PictureBoxField609_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField609.MouseEnter
        ' For control 609: 608 \ 30 = 20 and 608 Mod 30 = 8.
        ShowUnitInfo(20, 8)
    End Sub

    Private Sub PictureBoxField610_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField610.MouseEnter
        ShowUnitInfo(20, 9)
    End Sub

    Private Sub PictureBoxField611_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField611.MouseEnter
        ShowUnitInfo(20, 10)
    End Sub

    Private Sub PictureBoxField612_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField612.MouseEnter
        ShowUnitInfo(20, 11)
    End Sub

    ''' <summary>
    ''' No field or argument can change the pair this handler reports. For control 613, 612 \ 30 =
    ''' 20 and 612 Mod 30 = 12.
    ''' </summary>
    Private Sub PictureBoxField613_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField613.MouseEnter
        ShowUnitInfo(20, 12)
    End Sub

    Private Sub PictureBoxField614_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField614.MouseEnter
        ShowUnitInfo(20, 13)
    End Sub

    Private Sub PictureBoxField615_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField615.MouseEnter
        ShowUnitInfo(20, 14)
    End Sub

    Private Sub PictureBoxField616_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField616.MouseEnter
        ' For control 616: 615 \ 30 = 20 and 615 Mod 30 = 15.
        ShowUnitInfo(20, 15)
    End Sub

    Private Sub PictureBoxField617_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField617.MouseEnter
        ShowUnitInfo(20, 16)
    End Sub

    Private Sub PictureBoxField618_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField618.MouseEnter
        ShowUnitInfo(20, 17)
    End Sub

    Private Sub PictureBoxField619_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField619.MouseEnter
        ShowUnitInfo(20, 18)
    End Sub

    Private Sub PictureBoxField620_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField620.MouseEnter
        ShowUnitInfo(20, 19)
    End Sub

    ''' <summary>
    ''' For control 621: 620 \ 30 = 20 and 620 Mod 30 = 20, so the two numbers are equal again.
    ''' </summary>
    Private Sub PictureBoxField621_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField621.MouseEnter
        ShowUnitInfo(20, 20)
    End Sub

    Private Sub PictureBoxField622_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField622.MouseEnter
        ShowUnitInfo(20, 21)
    End Sub

    Private Sub PictureBoxField623_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField623.MouseEnter
        ShowUnitInfo(20, 22)
    End Sub

    Private Sub PictureBoxField624_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField624.MouseEnter
        ' For control 624: 623 \ 30 = 20 and 623 Mod 30 = 23.
        ShowUnitInfo(20, 23)
    End Sub

    Private Sub PictureBoxField625_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField625.MouseEnter
        ShowUnitInfo(20, 24)
    End Sub

    Private Sub PictureBoxField626_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField626.MouseEnter
        ShowUnitInfo(20, 25)
    End Sub

    Private Sub PictureBoxField627_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField627.MouseEnter
        ShowUnitInfo(20, 26)
    End Sub

    ''' <summary>
    ''' For control 628: 627 \ 30 = 20 and 627 Mod 30 = 27.
    ''' </summary>
    Private Sub PictureBoxField628_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField628.MouseEnter
        ShowUnitInfo(20, 27)
    End Sub

    Private Sub PictureBoxField629_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField629.MouseEnter
        ShowUnitInfo(20, 28)
    End Sub

    ''' <summary>
    ''' Control 630 closes group 20 with (20, 29), since 629 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField630_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField630.MouseEnter
        ShowUnitInfo(20, 29)
    End Sub

    ''' <summary>
    ''' Control 631 starts the group whose first number is 21: 630 \ 30 = 21 and 630 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField631_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField631.MouseEnter
        ShowUnitInfo(21, 0)
    End Sub

    Private Sub PictureBoxField632_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField632.MouseEnter
        ' Group 21 covers controls 631 to 660. For control 632, 631 \ 30 = 21 and 631 Mod 30 = 1.
        ShowUnitInfo(21, 1)
    End Sub

    Private Sub PictureBoxField633_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField633.MouseEnter
        ShowUnitInfo(21, 2)
    End Sub

    Private Sub PictureBoxField634_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField634.MouseEnter
        ShowUnitInfo(21, 3)
    End Sub

    Private Sub PictureBoxField635_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField635.MouseEnter
        ' For control 635: 634 - 630 = 4, so the pair is (21, 4).
        ShowUnitInfo(21, 4)
    End Sub

    Private Sub PictureBoxField636_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField636.MouseEnter
        ShowUnitInfo(21, 5)
    End Sub

    Private Sub PictureBoxField637_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField637.MouseEnter
        ShowUnitInfo(21, 6)
    End Sub

    Private Sub PictureBoxField638_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField638.MouseEnter
        ' For control 638: 637 \ 30 = 21 and 637 Mod 30 = 7. The ShowBaseInfo call with second
        ' number 7 appears only under first number 22, so this square gets ShowUnitInfo alone.
        ShowUnitInfo(21, 7)
    End Sub

    Private Sub PictureBoxField639_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField639.MouseEnter
        ShowUnitInfo(21, 8)
    End Sub

    Private Sub PictureBoxField640_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField640.MouseEnter
        ShowUnitInfo(21, 9)
    End Sub

    Private Sub PictureBoxField641_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField641.MouseEnter
        ShowUnitInfo(21, 10)
    End Sub

    Private Sub PictureBoxField642_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField642.MouseEnter
        ShowUnitInfo(21, 11)
    End Sub

    Private Sub PictureBoxField643_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField643.MouseEnter
        ' For control 643: 642 \ 30 = 21 and 642 Mod 30 = 12.
        ShowUnitInfo(21, 12)
    End Sub

    Private Sub PictureBoxField644_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField644.MouseEnter
        ShowUnitInfo(21, 13)
    End Sub

    Private Sub PictureBoxField645_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField645.MouseEnter
        ShowUnitInfo(21, 14)
    End Sub

    Private Sub PictureBoxField646_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField646.MouseEnter
        ShowUnitInfo(21, 15)
    End Sub

    Private Sub PictureBoxField647_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField647.MouseEnter
        ShowUnitInfo(21, 16)
    End Sub

    Private Sub PictureBoxField648_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField648.MouseEnter
        ShowUnitInfo(21, 17)
    End Sub

    Private Sub PictureBoxField649_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField649.MouseEnter
        ShowUnitInfo(21, 18)
    End Sub

    Private Sub PictureBoxField650_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField650.MouseEnter
        ShowUnitInfo(21, 19)
    End Sub

    Private Sub PictureBoxField651_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField651.MouseEnter
        ShowUnitInfo(21, 20)
    End Sub

    ''' <summary>
    ''' For control 652: 651 \ 30 = 21 and 651 Mod 30 = 21, another square whose two numbers are
    ''' equal.
    ''' </summary>
    Private Sub PictureBoxField652_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField652.MouseEnter
        ShowUnitInfo(21, 21)
    End Sub

    Private Sub PictureBoxField653_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField653.MouseEnter
        ' For control 653: 652 \ 30 = 21 and 652 Mod 30 = 22. This square shares its second number
        ' with base square (22, 22) but calls only ShowUnitInfo.
        ShowUnitInfo(21, 22)
    End Sub

    Private Sub PictureBoxField654_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField654.MouseEnter
        ShowUnitInfo(21, 23)
    End Sub

    Private Sub PictureBoxField655_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField655.MouseEnter
        ShowUnitInfo(21, 24)
    End Sub

    Private Sub PictureBoxField656_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField656.MouseEnter
        ' For control 656: 655 \ 30 = 21 and 655 Mod 30 = 25.
        ShowUnitInfo(21, 25)
    End Sub

    Private Sub PictureBoxField657_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField657.MouseEnter
        ShowUnitInfo(21, 26)
    End Sub

    Private Sub PictureBoxField658_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField658.MouseEnter
        ShowUnitInfo(21, 27)
    End Sub

    Private Sub PictureBoxField659_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField659.MouseEnter
        ShowUnitInfo(21, 28)
    End Sub

    ''' <summary>
    ''' Control 660 ends group 21 with (21, 29), since 659 \ 30 = 21 and 659 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField660_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField660.MouseEnter
        ShowUnitInfo(21, 29)
    End Sub

    ''' <summary>
    ''' Control 661 starts the group whose first number is 22: 660 \ 30 = 22 and 660 Mod 30 = 0.
    ''' This group holds both squares that also call ShowBaseInfo.
    ''' </summary>
    Private Sub PictureBoxField661_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField661.MouseEnter
        ShowUnitInfo(22, 0)
    End Sub

    Private Sub PictureBoxField662_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField662.MouseEnter
        ' For control 662: 661 \ 30 = 22 and 661 Mod 30 = 1. Group 22 covers controls 661 to 690.
        ShowUnitInfo(22, 1)
    End Sub

    Private Sub PictureBoxField663_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField663.MouseEnter
        ShowUnitInfo(22, 2)
    End Sub

    Private Sub PictureBoxField664_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField664.MouseEnter
        ShowUnitInfo(22, 3)
    End Sub

    Private Sub PictureBoxField665_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField665.MouseEnter
        ' For control 665: 664 \ 30 = 22 and 664 Mod 30 = 4.
        ShowUnitInfo(22, 4)
    End Sub

    Private Sub PictureBoxField666_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField666.MouseEnter
        ShowUnitInfo(22, 5)
    End Sub

    Private Sub PictureBoxField667_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField667.MouseEnter
        ' Control 667 comes just before the first base square: 666 \ 30 = 22 and 666 Mod 30 = 6.
        ' Its handler calls ShowUnitInfo and nothing else.
        ShowUnitInfo(22, 6)
    End Sub

    ''' <summary>
    ''' Control 668 maps to (22, 7): 668 - 1 = 667, 667 \ 30 = 22 and 667 Mod 30 = 7.
    ''' </summary>
    Private Sub PictureBoxField668_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField668.MouseEnter
        ' Square (22, 7) is one of the two base squares. It shows the base's details as well as
        ' the unit, while every other handler in this block calls ShowUnitInfo alone.
        ShowUnitInfo(22, 7)
        ' These coordinates must stay equal to the pair passed to ShowUnitInfo on the line above.
        ' If this control is remapped, change both pairs together, or the unit and the base shown
        ' will come from different squares.
        ShowBaseInfo(22, 7)
    End Sub

    Private Sub PictureBoxField669_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField669.MouseEnter
        ' Control 669 comes just after the base square, with 668 \ 30 = 22 and 668 Mod 30 = 8.
        ' Like its neighbour before the base, it makes only the ShowUnitInfo call.
        ShowUnitInfo(22, 8)
    End Sub

    Private Sub PictureBoxField670_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField670.MouseEnter
        ShowUnitInfo(22, 9)
    End Sub

    Private Sub PictureBoxField671_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField671.MouseEnter
        ShowUnitInfo(22, 10)
    End Sub

    Private Sub PictureBoxField672_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField672.MouseEnter
        ShowUnitInfo(22, 11)
    End Sub

    ''' <summary>
    ''' For control 673: 672 \ 30 = 22 and 672 Mod 30 = 12.
    ''' </summary>
    Private Sub PictureBoxField673_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField673.MouseEnter
        ShowUnitInfo(22, 12)
    End Sub

    Private Sub PictureBoxField674_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField674.MouseEnter
        ShowUnitInfo(22, 13)
    End Sub

    Private Sub PictureBoxField675_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField675.MouseEnter
        ShowUnitInfo(22, 14)
    End Sub

    Private Sub PictureBoxField676_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField676.MouseEnter
        ShowUnitInfo(22, 15)
    End Sub

    ''' <summary>
    ''' For control 677: 676 \ 30 = 22 and 676 Mod 30 = 16.
    ''' </summary>
    Private Sub PictureBoxField677_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField677.MouseEnter
        ShowUnitInfo(22, 16)
    End Sub

    Private Sub PictureBoxField678_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField678.MouseEnter
        ShowUnitInfo(22, 17)
    End Sub

    Private Sub PictureBoxField679_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField679.MouseEnter
        ShowUnitInfo(22, 18)
    End Sub

    Private Sub PictureBoxField680_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField680.MouseEnter
        ShowUnitInfo(22, 19)
    End Sub

    Private Sub PictureBoxField681_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField681.MouseEnter
        ShowUnitInfo(22, 20)
    End Sub

    Private Sub PictureBoxField682_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField682.MouseEnter
        ' Control 682 comes just before the second base square: 681 \ 30 = 22 and 681 Mod 30 = 21.
        ' This handler makes only the ShowUnitInfo call.
        ShowUnitInfo(22, 21)
    End Sub

    ''' <summary>
    ''' Control 683 maps to (22, 22): 683 - 1 = 682, 682 \ 30 = 22 and 682 Mod 30 = 22. With 30
    ''' squares numbered 0 to 29, columns 7 and 22 sit at mirrored positions (7 + 22 = 29), so the
    ''' two bases lie symmetrically on this line of squares.
    ''' </summary>
    Private Sub PictureBoxField683_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField683.MouseEnter
        ' This is the second and last base square in this file, and it follows the same pattern as
        ' (22, 7): unit first, then base.
        ShowUnitInfo(22, 22)
        ' Keep this pair identical to the one on the line above, for the same reason as at square
        ' (22, 7).
        ShowBaseInfo(22, 22)
    End Sub

    Private Sub PictureBoxField684_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField684.MouseEnter
        ' For control 684: 683 \ 30 = 22 and 683 Mod 30 = 23. Here ShowUnitInfo is called alone,
        ' which is how the handlers after the second base square work again.
        ShowUnitInfo(22, 23)
    End Sub

    Private Sub PictureBoxField685_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField685.MouseEnter
        ShowUnitInfo(22, 24)
    End Sub

    Private Sub PictureBoxField686_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField686.MouseEnter
        ShowUnitInfo(22, 25)
    End Sub

    ''' <summary>
    ''' For control 687: 686 \ 30 = 22 and 686 Mod 30 = 26.
    ''' </summary>
    Private Sub PictureBoxField687_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField687.MouseEnter
        ShowUnitInfo(22, 26)
    End Sub

    Private Sub PictureBoxField688_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField688.MouseEnter
        ShowUnitInfo(22, 27)
    End Sub

    Private Sub PictureBoxField689_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField689.MouseEnter
        ShowUnitInfo(22, 28)
    End Sub

    ''' <summary>
    ''' Control 690 closes group 22 with (22, 29), since 689 \ 30 = 22 and 689 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField690_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField690.MouseEnter
        ShowUnitInfo(22, 29)
    End Sub

    ''' <summary>
    ''' Control 691 starts the group whose first number is 23: 690 \ 30 = 23 and 690 Mod 30 = 0.
    ''' From here to the end of the file, no handler calls ShowBaseInfo.
    ''' </summary>
    Private Sub PictureBoxField691_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField691.MouseEnter
        ShowUnitInfo(23, 0)
    End Sub

    Private Sub PictureBoxField692_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField692.MouseEnter
        ' Group 23 starts at control 691, so its second number is N - 691. Control 692 therefore
        ' gives (23, 1).
        ShowUnitInfo(23, 1)
    End Sub

    Private Sub PictureBoxField693_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField693.MouseEnter
        ShowUnitInfo(23, 2)
    End Sub

    Private Sub PictureBoxField694_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField694.MouseEnter
        ShowUnitInfo(23, 3)
    End Sub

    Private Sub PictureBoxField695_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField695.MouseEnter
        ShowUnitInfo(23, 4)
    End Sub

    Private Sub PictureBoxField696_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField696.MouseEnter
        ' For control 696: 695 \ 30 = 23 and 695 Mod 30 = 5.
        ShowUnitInfo(23, 5)
    End Sub

    Private Sub PictureBoxField697_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField697.MouseEnter
        ShowUnitInfo(23, 6)
    End Sub

    Private Sub PictureBoxField698_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField698.MouseEnter
        ' For control 698: 697 \ 30 = 23 and 697 Mod 30 = 7. Square (22, 7), one group earlier,
        ' also calls ShowBaseInfo, but this one calls only ShowUnitInfo.
        ShowUnitInfo(23, 7)
    End Sub

    Private Sub PictureBoxField699_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField699.MouseEnter
        ShowUnitInfo(23, 8)
    End Sub

    Private Sub PictureBoxField700_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField700.MouseEnter
        ShowUnitInfo(23, 9)
    End Sub

    Private Sub PictureBoxField701_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField701.MouseEnter
        ShowUnitInfo(23, 10)
    End Sub

    Private Sub PictureBoxField702_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField702.MouseEnter
        ' For control 702: 701 \ 30 = 23 and 701 Mod 30 = 11.
        ShowUnitInfo(23, 11)
    End Sub

    Private Sub PictureBoxField703_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField703.MouseEnter
        ShowUnitInfo(23, 12)
    End Sub

    Private Sub PictureBoxField704_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField704.MouseEnter
        ShowUnitInfo(23, 13)
    End Sub

    Private Sub PictureBoxField705_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField705.MouseEnter
        ShowUnitInfo(23, 14)
    End Sub

    Private Sub PictureBoxField706_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField706.MouseEnter
        ' For control 706: 705 \ 30 = 23 and 705 Mod 30 = 15.
        ShowUnitInfo(23, 15)
    End Sub

    Private Sub PictureBoxField707_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField707.MouseEnter
        ShowUnitInfo(23, 16)
    End Sub

    Private Sub PictureBoxField708_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField708.MouseEnter
        ShowUnitInfo(23, 17)
    End Sub

    Private Sub PictureBoxField709_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField709.MouseEnter
        ShowUnitInfo(23, 18)
    End Sub

    Private Sub PictureBoxField710_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField710.MouseEnter
        ShowUnitInfo(23, 19)
    End Sub

    Private Sub PictureBoxField711_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField711.MouseEnter
        ShowUnitInfo(23, 20)
    End Sub

    Private Sub PictureBoxField712_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField712.MouseEnter
        ShowUnitInfo(23, 21)
    End Sub

    Private Sub PictureBoxField713_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField713.MouseEnter
        ' For control 713: 712 \ 30 = 23 and 712 Mod 30 = 22. The square with this second number
        ' one group earlier, (22, 22), is a base square; this one is not.
        ShowUnitInfo(23, 22)
    End Sub

    ''' <summary>
    ''' For control 714: 713 \ 30 = 23 and 713 Mod 30 = 23. This is the last square in this file
    ''' whose two numbers are equal.
    ''' </summary>
    Private Sub PictureBoxField714_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField714.MouseEnter
        ShowUnitInfo(23, 23)
    End Sub

    Private Sub PictureBoxField715_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField715.MouseEnter
        ' For control 715: 714 \ 30 = 23 and 714 Mod 30 = 24.
        ShowUnitInfo(23, 24)
    End Sub

    ''' <summary>
    ''' Control 716 maps to (23, 25): 715 \ 30 = 23 and 715 Mod 30 = 25. The same formula gives the
    ''' pair for any handler added after this one.
    ''' </summary>
    Private Sub PictureBoxField716_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxField716.MouseEnter
        ' Working backwards, 30 * 23 + 25 + 1 = 716, which matches the control named in the
        ' Handles clause.
        ShowUnitInfo(23, 25)
    End Sub

End Class
