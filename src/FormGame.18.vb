' Turns the pointer entering a grid square's picture box into a request for that square's unit
' details, through one MouseEnter handler per box, wired by its Handles clause. The handlers here
' cover the field boxes numbered 717 through 936. These run in row-major order from row 23, column
' 26 to row 31, column 5, with 30 squares per row. Each handler makes a single script.ShowUnitInfo
' call with a fixed row and column and keeps no state of its own, so the handlers share nothing
' but the script member and need no particular call order. Which one runs depends only on which
' box the pointer enters.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler hard-codes the square for one picture box. Every handler in this file follows
    ''' field number N = row * 30 + column + 1, which gives row = (N - 1) \ 30 and column = (N - 1)
    ''' Mod 30. For example, field 717 gives (716 \ 30, 716 Mod 30) = (23, 26). The first argument
    ''' to ShowUnitInfo is the row and the second is the column, so swapping them shows the unit on
    ''' the mirrored square.
    ''' </summary>
    Private Sub PictureBoxField717_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField717.MouseEnter
        ' The sender and e arguments are ignored, and the square comes only from these two
        ' literals. Moving or resizing PictureBoxField717 in the designer does not change which
        ' square is reported. Renaming the box breaks the Handles clause above, and the new name
        ' must keep the same number for the formula to still hold.
        script.ShowUnitInfo(23, 26)
    End Sub

    ''' <summary>
    ''' MouseEnter is raised once each time the pointer enters this picture box, not on every move
    ''' inside it. The details shown stay as they are until the pointer enters another square that
    ''' has a handler.
    ''' </summary>
    Private Sub PictureBoxField718_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField718.MouseEnter
        ' Field 718 comes from 717 \ 30 = 23 and 717 Mod 30 = 27, one column to the right of field
        ' 717, so only the column literal differs from the handler above.
        script.ShowUnitInfo(23, 27)
    End Sub

    ''' <summary>
    ''' Like the handlers around it, this one runs on the form's UI thread during mouse event
    ''' processing, so ShowUnitInfo finishes before the form handles its next message.
    ''' </summary>
    Private Sub PictureBoxField719_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField719.MouseEnter
        ' Field 719 gives 718 \ 30 = 23 and 718 Mod 30 = 28.
        script.ShowUnitInfo(23, 28)
    End Sub

    ''' <summary>
    ''' Field 720 is the last column of row 23, since 719 \ 30 = 23 and 719 Mod 30 = 29. A column
    ''' argument of 30 never appears, because the row number goes up instead.
    ''' </summary>
    Private Sub PictureBoxField720_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField720.MouseEnter
        ' Going the other way, (23, 29) gives 23 * 30 + 29 + 1 = 720, which matches the box name
        ' and is a quick check that a pair has not been mistyped.
        script.ShowUnitInfo(23, 29)
    End Sub

    ''' <summary>
    ''' Field 721 is where row 24 begins. (721 - 1) \ 30 = 24 and (721 - 1) Mod 30 = 0, so the
    ''' column goes back to 0 here instead of continuing to 30. Column indexes in this file always
    ''' stay within 0 to 29.
    ''' </summary>
    Private Sub PictureBoxField721_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField721.MouseEnter
        ' Nothing here guards the call, so an exception thrown by ShowUnitInfo leaves this handler
        ' uncaught and goes to the application's normal handling of unhandled UI exceptions.
        script.ShowUnitInfo(24, 0)
    End Sub

    ''' <summary>
    ''' Field 722 comes from 721 \ 30 = 24 and 721 Mod 30 = 1, and the row stays 24 up to field 750.
    ''' </summary>
    Private Sub PictureBoxField722_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField722.MouseEnter
        script.ShowUnitInfo(24, 1)
    End Sub

    ''' <summary>
    ''' Within row 24 the column is simply the field number minus 721, so 723 - 721 = 2.
    ''' </summary>
    Private Sub PictureBoxField723_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField723.MouseEnter
        script.ShowUnitInfo(24, 2)
    End Sub

    ''' <summary>
    ''' A box that is not named in any Handles clause raises MouseEnter with nothing listening, so
    ''' its square shows no details; the name after Handles must be a WithEvents control field of
    ''' the form.
    ''' </summary>
    Private Sub PictureBoxField724_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField724.MouseEnter
        ' Field 724 gives 723 \ 30 = 24 and 723 Mod 30 = 3.
        script.ShowUnitInfo(24, 3)
    End Sub

    Private Sub PictureBoxField725_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField725.MouseEnter
        ' Field 725 gives (724 \ 30, 724 Mod 30) = (24, 4).
        script.ShowUnitInfo(24, 4)
    End Sub

    Private Sub PictureBoxField726_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField726.MouseEnter
        ' Field 726 gives (725 \ 30, 725 Mod 30) = (24, 5).
        script.ShowUnitInfo(24, 5)
    End Sub

    Private Sub PictureBoxField727_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField727.MouseEnter
        script.ShowUnitInfo(24, 6)
    End Sub

    Private Sub PictureBoxField728_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField728.MouseEnter
        ' Reversing the pair, 24 * 30 + 7 + 1 = 728, the number in this box's name.
        script.ShowUnitInfo(24, 7)
    End Sub

    Private Sub PictureBoxField729_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField729.MouseEnter
        script.ShowUnitInfo(24, 8)
    End Sub

    Private Sub PictureBoxField730_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField730.MouseEnter
        ' Columns count from 0, so column 9 here is the tenth square of row 24, from 729 \ 30 = 24
        ' and 729 Mod 30 = 9.
        script.ShowUnitInfo(24, 9)
    End Sub

    Private Sub PictureBoxField731_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField731.MouseEnter
        ' Field 731 gives 730 \ 30 = 24 and 730 Mod 30 = 10.
        script.ShowUnitInfo(24, 10)
    End Sub

    Private Sub PictureBoxField732_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField732.MouseEnter
        ' Field 732 gives 731 \ 30 = 24 and 731 Mod 30 = 11.
        script.ShowUnitInfo(24, 11)
    End Sub

    Private Sub PictureBoxField733_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField733.MouseEnter
        script.ShowUnitInfo(24, 12)
    End Sub

    ''' <summary>
    ''' If more boxes were added to this Handles clause, every one of them would report (24, 13),
    ''' because the pair is fixed in the body and not taken from sender.
    ''' </summary>
    Private Sub PictureBoxField734_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField734.MouseEnter
        script.ShowUnitInfo(24, 13)
    End Sub

    Private Sub PictureBoxField735_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField735.MouseEnter
        ' Field 735 gives (734 \ 30, 734 Mod 30) = (24, 14).
        script.ShowUnitInfo(24, 14)
    End Sub

    Private Sub PictureBoxField736_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField736.MouseEnter
        ' Field 736 gives 735 \ 30 = 24 and 735 Mod 30 = 15.
        script.ShowUnitInfo(24, 15)
    End Sub

    Private Sub PictureBoxField737_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField737.MouseEnter
        script.ShowUnitInfo(24, 16)
    End Sub

    Private Sub PictureBoxField738_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField738.MouseEnter
        ' Field 738 gives (24, 17), and reversing, 24 * 30 + 17 + 1 = 738.
        script.ShowUnitInfo(24, 17)
    End Sub

    Private Sub PictureBoxField739_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField739.MouseEnter
        ' Field 739 gives 738 \ 30 = 24 and 738 Mod 30 = 18.
        script.ShowUnitInfo(24, 18)
    End Sub

    Private Sub PictureBoxField740_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField740.MouseEnter
        script.ShowUnitInfo(24, 19)
    End Sub

    Private Sub PictureBoxField741_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField741.MouseEnter
        ' Field 741 gives 740 \ 30 = 24 and 740 Mod 30 = 20.
        script.ShowUnitInfo(24, 20)
    End Sub

    Private Sub PictureBoxField742_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField742.MouseEnter
        script.ShowUnitInfo(24, 21)
    End Sub

    Private Sub PictureBoxField743_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField743.MouseEnter
        ' Field 743 gives 742 \ 30 = 24 and 742 Mod 30 = 22.
        script.ShowUnitInfo(24, 22)
    End Sub

    Private Sub PictureBoxField744_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField744.MouseEnter
        ' Field 744 gives 743 \ 30 = 24 and 743 Mod 30 = 23, the last square before the row 24
        ' diagonal.
        script.ShowUnitInfo(24, 23)
    End Sub

    ''' <summary>
    ''' Field 745 gives 744 \ 30 = 24 and 744 Mod 30 = 24, so row and column are equal here. This is
    ''' a case where reading the arguments in the wrong order would not show up.
    ''' </summary>
    Private Sub PictureBoxField745_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField745.MouseEnter
        script.ShowUnitInfo(24, 24)
    End Sub

    Private Sub PictureBoxField746_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField746.MouseEnter
        ' Field 746 gives 745 \ 30 = 24 and 745 Mod 30 = 25, one column past the diagonal square
        ' at field 745.
        script.ShowUnitInfo(24, 25)
    End Sub

    Private Sub PictureBoxField747_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField747.MouseEnter
        script.ShowUnitInfo(24, 26)
    End Sub

    Private Sub PictureBoxField748_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField748.MouseEnter
        ' Field 748 gives 747 \ 30 = 24 and 747 Mod 30 = 27.
        script.ShowUnitInfo(24, 27)
    End Sub

    Private Sub PictureBoxField749_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField749.MouseEnter
        script.ShowUnitInfo(24, 28)
    End Sub

    Private Sub PictureBoxField750_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField750.MouseEnter
        ' Field 750 closes row 24 with 749 \ 30 = 24 and 749 Mod 30 = 29, so the next field, 751,
        ' wraps to column 0 of row 25.
        script.ShowUnitInfo(24, 29)
    End Sub

    ''' <summary>
    ''' Field 751 is where row 25 begins, since 750 \ 30 = 25 and 750 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField751_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField751.MouseEnter
        script.ShowUnitInfo(25, 0)
    End Sub

    ''' <summary>
    ''' The method is Private, so only code inside FormGame can call it directly; the event wiring
    ''' depends on the Handles clause and not on the method's own name.
    ''' </summary>
    Private Sub PictureBoxField752_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField752.MouseEnter
        ' Field 752 gives (751 \ 30, 751 Mod 30) = (25, 1).
        script.ShowUnitInfo(25, 1)
    End Sub

    Private Sub PictureBoxField753_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField753.MouseEnter
        script.ShowUnitInfo(25, 2)
    End Sub

    Private Sub PictureBoxField754_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField754.MouseEnter
        ' Within row 25 the column equals the field number minus 751, so 754 - 751 = 3.
        script.ShowUnitInfo(25, 3)
    End Sub

    Private Sub PictureBoxField755_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField755.MouseEnter
        script.ShowUnitInfo(25, 4)
    End Sub

    Private Sub PictureBoxField756_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField756.MouseEnter
        ' Field 756 gives 755 \ 30 = 25 and 755 Mod 30 = 5.
        script.ShowUnitInfo(25, 5)
    End Sub

    Private Sub PictureBoxField757_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField757.MouseEnter
        script.ShowUnitInfo(25, 6)
    End Sub

    Private Sub PictureBoxField758_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField758.MouseEnter
        ' Field 758 gives (25, 7), and 25 * 30 + 7 + 1 = 758 confirms it.
        script.ShowUnitInfo(25, 7)
    End Sub

    Private Sub PictureBoxField759_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField759.MouseEnter
        script.ShowUnitInfo(25, 8)
    End Sub

    Private Sub PictureBoxField760_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField760.MouseEnter
        ' Field 760 gives 759 \ 30 = 25 and 759 Mod 30 = 9.
        script.ShowUnitInfo(25, 9)
    End Sub

    Private Sub PictureBoxField761_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField761.MouseEnter
        script.ShowUnitInfo(25, 10)
    End Sub

    Private Sub PictureBoxField762_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField762.MouseEnter
        ' Field 762 gives 761 \ 30 = 25 and 761 Mod 30 = 11.
        script.ShowUnitInfo(25, 11)
    End Sub

    Private Sub PictureBoxField763_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField763.MouseEnter
        script.ShowUnitInfo(25, 12)
    End Sub

    Private Sub PictureBoxField764_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField764.MouseEnter
        ' Field 764 gives (763 \ 30, 763 Mod 30) = (25, 13).
        script.ShowUnitInfo(25, 13)
    End Sub

    Private Sub PictureBoxField765_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField765.MouseEnter
        script.ShowUnitInfo(25, 14)
    End Sub

    Private Sub PictureBoxField766_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField766.MouseEnter
        ' Field 766 gives 765 \ 30 = 25 and 765 Mod 30 = 15.
        script.ShowUnitInfo(25, 15)
    End Sub

    Private Sub PictureBoxField767_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField767.MouseEnter
        script.ShowUnitInfo(25, 16)
    End Sub

    Private Sub PictureBoxField768_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField768.MouseEnter
        ' Field 768 gives 767 \ 30 = 25 and 767 Mod 30 = 17.
        script.ShowUnitInfo(25, 17)
    End Sub

    Private Sub PictureBoxField769_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField769.MouseEnter
        script.ShowUnitInfo(25, 18)
    End Sub

    Private Sub PictureBoxField770_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField770.MouseEnter
        ' Field 770 gives 769 \ 30 = 25 and 769 Mod 30 = 19.
        script.ShowUnitInfo(25, 19)
    End Sub

    Private Sub PictureBoxField771_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField771.MouseEnter
        script.ShowUnitInfo(25, 20)
    End Sub

    Private Sub PictureBoxField772_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField772.MouseEnter
        ' Field 772 gives 771 \ 30 = 25 and 771 Mod 30 = 21.
        script.ShowUnitInfo(25, 21)
    End Sub

    Private Sub PictureBoxField773_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField773.MouseEnter
        script.ShowUnitInfo(25, 22)
    End Sub

    Private Sub PictureBoxField774_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField774.MouseEnter
        ' Field 774 gives 773 \ 30 = 25 and 773 Mod 30 = 23.
        script.ShowUnitInfo(25, 23)
    End Sub

    Private Sub PictureBoxField775_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField775.MouseEnter
        script.ShowUnitInfo(25, 24)
    End Sub

    Private Sub PictureBoxField776_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField776.MouseEnter
        ' Field 776 sits on the row 25 diagonal, with 775 \ 30 = 25 and 775 Mod 30 = 25, so both
        ' literals are 25.
        script.ShowUnitInfo(25, 25)
    End Sub

    Private Sub PictureBoxField777_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField777.MouseEnter
        script.ShowUnitInfo(25, 26)
    End Sub

    Private Sub PictureBoxField778_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField778.MouseEnter
        ' Field 778 gives 777 \ 30 = 25 and 777 Mod 30 = 27.
        script.ShowUnitInfo(25, 27)
    End Sub

    Private Sub PictureBoxField779_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField779.MouseEnter
        script.ShowUnitInfo(25, 28)
    End Sub

    Private Sub PictureBoxField780_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField780.MouseEnter
        ' Field 780 ends row 25 with 779 \ 30 = 25 and 779 Mod 30 = 29.
        script.ShowUnitInfo(25, 29)
    End Sub

    ''' <summary>
    ''' Field 781 is where row 26 begins, since 780 \ 30 = 26 and 780 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField781_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField781.MouseEnter
        script.ShowUnitInfo(26, 0)
    End Sub

    ''' <summary>
    ''' MouseEnter delivers a plain EventArgs that carries no pointer position, so e offers no way
    ''' to work out the square and the literals are the only source.
    ''' </summary>
    Private Sub PictureBoxField782_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField782.MouseEnter
        ' Field 782 gives (781 \ 30, 781 Mod 30) = (26, 1).
        script.ShowUnitInfo(26, 1)
    End Sub

    Private Sub PictureBoxField783_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField783.MouseEnter
        script.ShowUnitInfo(26, 2)
    End Sub

    Private Sub PictureBoxField784_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField784.MouseEnter
        ' Within row 26 the column is the field number minus 781, so 784 - 781 = 3.
        script.ShowUnitInfo(26, 3)
    End Sub

    Private Sub PictureBoxField785_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField785.MouseEnter
        script.ShowUnitInfo(26, 4)
    End Sub

    Private Sub PictureBoxField786_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField786.MouseEnter
        ' Field 786 gives 785 \ 30 = 26 and 785 Mod 30 = 5.
        script.ShowUnitInfo(26, 5)
    End Sub

    Private Sub PictureBoxField787_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField787.MouseEnter
        script.ShowUnitInfo(26, 6)
    End Sub

    Private Sub PictureBoxField788_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField788.MouseEnter
        ' Field 788 gives (26, 7), and 26 * 30 + 7 + 1 = 788.
        script.ShowUnitInfo(26, 7)
    End Sub

    Private Sub PictureBoxField789_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField789.MouseEnter
        script.ShowUnitInfo(26, 8)
    End Sub

    Private Sub PictureBoxField790_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField790.MouseEnter
        ' Field 790 gives 789 \ 30 = 26 and 789 Mod 30 = 9.
        script.ShowUnitInfo(26, 9)
    End Sub

    Private Sub PictureBoxField791_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField791.MouseEnter
        script.ShowUnitInfo(26, 10)
    End Sub

    Private Sub PictureBoxField792_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField792.MouseEnter
        ' Field 792 gives 791 \ 30 = 26 and 791 Mod 30 = 11.
        script.ShowUnitInfo(26, 11)
    End Sub

    Private Sub PictureBoxField793_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField793.MouseEnter
        script.ShowUnitInfo(26, 12)
    End Sub

    Private Sub PictureBoxField794_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField794.MouseEnter
        ' Field 794 gives (793 \ 30, 793 Mod 30) = (26, 13).
        script.ShowUnitInfo(26, 13)
    End Sub

    Private Sub PictureBoxField795_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField795.MouseEnter
        script.ShowUnitInfo(26, 14)
    End Sub

    Private Sub PictureBoxField796_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField796.MouseEnter
        ' Field 796 gives 795 \ 30 = 26 and 795 Mod 30 = 15.
        script.ShowUnitInfo(26, 15)
    End Sub

    Private Sub PictureBoxField797_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField797.MouseEnter
        script.ShowUnitInfo(26, 16)
    End Sub

    Private Sub PictureBoxField798_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField798.MouseEnter
        ' Field 798 gives 797 \ 30 = 26 and 797 Mod 30 = 17.
        script.ShowUnitInfo(26, 17)
    End Sub

    Private Sub PictureBoxField799_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField799.MouseEnter
        script.ShowUnitInfo(26, 18)
    End Sub

    Private Sub PictureBoxField800_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField800.MouseEnter
        ' Field 800 gives 799 \ 30 = 26 and 799 Mod 30 = 19. A round field number does not start a
        ' row, since rows start at fields 1, 31, 61 and so on, which here is 781.
        script.ShowUnitInfo(26, 19)
    End Sub

    Private Sub PictureBoxField801_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField801.MouseEnter
        script.ShowUnitInfo(26, 20)
    End Sub

    Private Sub PictureBoxField802_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField802.MouseEnter
        ' Field 802 gives 801 \ 30 = 26 and 801 Mod 30 = 21.
        script.ShowUnitInfo(26, 21)
    End Sub

    Private Sub PictureBoxField803_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField803.MouseEnter
        script.ShowUnitInfo(26, 22)
    End Sub

    Private Sub PictureBoxField804_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField804.MouseEnter
        ' Field 804 gives (803 \ 30, 803 Mod 30) = (26, 23).
        script.ShowUnitInfo(26, 23)
    End Sub

    Private Sub PictureBoxField805_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField805.MouseEnter
        script.ShowUnitInfo(26, 24)
    End Sub

    Private Sub PictureBoxField806_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField806.MouseEnter
        ' Field 806 gives 805 \ 30 = 26 and 805 Mod 30 = 25.
        script.ShowUnitInfo(26, 25)
    End Sub

    ''' <summary>
    ''' Field 807 is another square on the diagonal where row and column are equal: 806 \ 30 = 26
    ''' and 806 Mod 30 = 26.
    ''' </summary>
    Private Sub PictureBoxField807_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField807.MouseEnter
        script.ShowUnitInfo(26, 26)
    End Sub

    Private Sub PictureBoxField808_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField808.MouseEnter
        ' Field 808 gives 807 \ 30 = 26 and 807 Mod 30 = 27.
        script.ShowUnitInfo(26, 27)
    End Sub

    Private Sub PictureBoxField809_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField809.MouseEnter
        script.ShowUnitInfo(26, 28)
    End Sub

    Private Sub PictureBoxField810_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField810.MouseEnter
        ' Field 810 ends row 26 with 809 \ 30 = 26 and 809 Mod 30 = 29.
        script.ShowUnitInfo(26, 29)
    End Sub

    ''' <summary>
    ''' Field 811 is where row 27 begins, since 810 \ 30 = 27 and 810 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField811_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField811.MouseEnter
        script.ShowUnitInfo(27, 0)
    End Sub

    ''' <summary>
    ''' A box whose Visible property is False receives no mouse input, so this handler does not run
    ''' for it and its square's details are not shown by hovering.
    ''' </summary>
    Private Sub PictureBoxField812_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField812.MouseEnter
        ' Field 812 gives (811 \ 30, 811 Mod 30) = (27, 1).
        script.ShowUnitInfo(27, 1)
    End Sub

    Private Sub PictureBoxField813_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField813.MouseEnter
        script.ShowUnitInfo(27, 2)
    End Sub

    Private Sub PictureBoxField814_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField814.MouseEnter
        ' Within row 27 the column is the field number minus 811, so 814 - 811 = 3.
        script.ShowUnitInfo(27, 3)
    End Sub

    Private Sub PictureBoxField815_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField815.MouseEnter
        script.ShowUnitInfo(27, 4)
    End Sub

    Private Sub PictureBoxField816_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField816.MouseEnter
        ' Field 816 gives 815 \ 30 = 27 and 815 Mod 30 = 5.
        script.ShowUnitInfo(27, 5)
    End Sub

    Private Sub PictureBoxField817_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField817.MouseEnter
        script.ShowUnitInfo(27, 6)
    End Sub

    Private Sub PictureBoxField818_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField818.MouseEnter
        ' Field 818 gives (27, 7), and 27 * 30 + 7 + 1 = 818.
        script.ShowUnitInfo(27, 7)
    End Sub

    Private Sub PictureBoxField819_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField819.MouseEnter
        script.ShowUnitInfo(27, 8)
    End Sub

    Private Sub PictureBoxField820_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField820.MouseEnter
        ' Field 820 gives 819 \ 30 = 27 and 819 Mod 30 = 9.
        script.ShowUnitInfo(27, 9)
    End Sub

    Private Sub PictureBoxField821_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField821.MouseEnter
        script.ShowUnitInfo(27, 10)
    End Sub

    Private Sub PictureBoxField822_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField822.MouseEnter
        ' Field 822 gives 821 \ 30 = 27 and 821 Mod 30 = 11.
        script.ShowUnitInfo(27, 11)
    End Sub

    Private Sub PictureBoxField823_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField823.MouseEnter
        script.ShowUnitInfo(27, 12)
    End Sub

    Private Sub PictureBoxField824_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField824.MouseEnter
        ' Field 824 gives (823 \ 30, 823 Mod 30) = (27, 13).
        script.ShowUnitInfo(27, 13)
    End Sub

    Private Sub PictureBoxField825_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField825.MouseEnter
        script.ShowUnitInfo(27, 14)
    End Sub

    Private Sub PictureBoxField826_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField826.MouseEnter
        ' Field 826 gives 825 \ 30 = 27 and 825 Mod 30 = 15.
        script.ShowUnitInfo(27, 15)
    End Sub

    Private Sub PictureBoxField827_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField827.MouseEnter
        script.ShowUnitInfo(27, 16)
    End Sub

    Private Sub PictureBoxField828_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField828.MouseEnter
        ' Field 828 gives 827 \ 30 = 27 and 827 Mod 30 = 17.
        script.ShowUnitInfo(27, 17)
    End Sub

    Private Sub PictureBoxField829_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField829.MouseEnter
        ' Field 829 gives 828 \ 30 = 27 and 828 Mod 30 = 18.
        script.ShowUnitInfo(27, 18)
    End Sub

    ''' <summary>
    ''' Field 830 gives 829 \ 30 = 27 and 829 Mod 30 = 19. When checking a handler by hand, the
    ''' column is always one less than the last two digits of the field number taken modulo 30. For
    ''' 830 that is (30 - 1) Mod 30 = 29, but 829 Mod 30 is the value that counts, so the last
    ''' digits alone are not a safe shortcut.
    ''' </summary>
    Private Sub PictureBoxField830_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField830.MouseEnter
        script.ShowUnitInfo(27, 19)
    End Sub

    Private Sub PictureBoxField831_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField831.MouseEnter
        ' Field 831 gives 830 \ 30 = 27 and 830 Mod 30 = 20.
        script.ShowUnitInfo(27, 20)
    End Sub

    Private Sub PictureBoxField832_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField832.MouseEnter
        script.ShowUnitInfo(27, 21)
    End Sub

    Private Sub PictureBoxField833_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField833.MouseEnter
        ' Field 833 gives 832 \ 30 = 27 and 832 Mod 30 = 22.
        script.ShowUnitInfo(27, 22)
    End Sub

    Private Sub PictureBoxField834_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField834.MouseEnter
        script.ShowUnitInfo(27, 23)
    End Sub

    Private Sub PictureBoxField835_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField835.MouseEnter
        ' Field 835 gives 834 \ 30 = 27 and 834 Mod 30 = 24.
        script.ShowUnitInfo(27, 24)
    End Sub

    Private Sub PictureBoxField836_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField836.MouseEnter
        script.ShowUnitInfo(27, 25)
    End Sub

    Private Sub PictureBoxField837_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField837.MouseEnter
        ' Field 837 gives (836 \ 30, 836 Mod 30) = (27, 26), one column before the row 27
        ' diagonal.
        script.ShowUnitInfo(27, 26)
    End Sub

    ''' <summary>
    ''' Field 838 is on the diagonal too: 837 \ 30 = 27 and 837 Mod 30 = 27.
    ''' </summary>
    Private Sub PictureBoxField838_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField838.MouseEnter
        script.ShowUnitInfo(27, 27)
    End Sub

    Private Sub PictureBoxField839_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField839.MouseEnter
        ' Field 839 gives 838 \ 30 = 27 and 838 Mod 30 = 28.
        script.ShowUnitInfo(27, 28)
    End Sub

    Private Sub PictureBoxField840_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField840.MouseEnter
        ' Field 840 ends row 27 with 839 \ 30 = 27 and 839 Mod 30 = 29.
        script.ShowUnitInfo(27, 29)
    End Sub

    ''' <summary>
    ''' Field 841 is where row 28 begins, since 840 \ 30 = 28 and 840 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField841_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField841.MouseEnter
        script.ShowUnitInfo(28, 0)
    End Sub

    ''' <summary>
    ''' The handlers are independent, so quick movement across several boxes issues the matching
    ''' calls in the order the entries happen, and no handler needs another to have run first.
    ''' </summary>
    Private Sub PictureBoxField842_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField842.MouseEnter
        ' Field 842 gives (841 \ 30, 841 Mod 30) = (28, 1).
        script.ShowUnitInfo(28, 1)
    End Sub

    Private Sub PictureBoxField843_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField843.MouseEnter
        script.ShowUnitInfo(28, 2)
    End Sub

    Private Sub PictureBoxField844_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField844.MouseEnter
        ' Within row 28 the column is the field number minus 841, so 844 - 841 = 3.
        script.ShowUnitInfo(28, 3)
    End Sub

    Private Sub PictureBoxField845_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField845.MouseEnter
        script.ShowUnitInfo(28, 4)
    End Sub

    Private Sub PictureBoxField846_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField846.MouseEnter
        ' Field 846 gives 845 \ 30 = 28 and 845 Mod 30 = 5.
        script.ShowUnitInfo(28, 5)
    End Sub

    Private Sub PictureBoxField847_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField847.MouseEnter
        script.ShowUnitInfo(28, 6)
    End Sub

    Private Sub PictureBoxField848_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField848.MouseEnter
        ' Field 848 gives (28, 7), and 28 * 30 + 7 + 1 = 848.
        script.ShowUnitInfo(28, 7)
    End Sub

    Private Sub PictureBoxField849_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField849.MouseEnter
        script.ShowUnitInfo(28, 8)
    End Sub

    Private Sub PictureBoxField850_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField850.MouseEnter
        ' Field 850 gives 849 \ 30 = 28 and 849 Mod 30 = 9.
        script.ShowUnitInfo(28, 9)
    End Sub

    Private Sub PictureBoxField851_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField851.MouseEnter
        script.ShowUnitInfo(28, 10)
    End Sub

    Private Sub PictureBoxField852_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField852.MouseEnter
        ' Field 852 gives 851 \ 30 = 28 and 851 Mod 30 = 11.
        script.ShowUnitInfo(28, 11)
    End Sub

    Private Sub PictureBoxField853_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField853.MouseEnter
        script.ShowUnitInfo(28, 12)
    End Sub

    Private Sub PictureBoxField854_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField854.MouseEnter
        ' Field 854 gives (853 \ 30, 853 Mod 30) = (28, 13).
        script.ShowUnitInfo(28, 13)
    End Sub

    Private Sub PictureBoxField855_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField855.MouseEnter
        script.ShowUnitInfo(28, 14)
    End Sub

    Private Sub PictureBoxField856_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField856.MouseEnter
        ' Field 856 gives 855 \ 30 = 28 and 855 Mod 30 = 15.
        script.ShowUnitInfo(28, 15)
    End Sub

    Private Sub PictureBoxField857_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField857.MouseEnter
        script.ShowUnitInfo(28, 16)
    End Sub

    Private Sub PictureBoxField858_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField858.MouseEnter
        ' Field 858 gives 857 \ 30 = 28 and 857 Mod 30 = 17.
        script.ShowUnitInfo(28, 17)
    End Sub

    Private Sub PictureBoxField859_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField859.MouseEnter
        script.ShowUnitInfo(28, 18)
    End Sub

    Private Sub PictureBoxField860_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField860.MouseEnter
        ' Field 860 gives 859 \ 30 = 28 and 859 Mod 30 = 19.
        script.ShowUnitInfo(28, 19)
    End Sub

    Private Sub PictureBoxField861_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField861.MouseEnter
        script.ShowUnitInfo(28, 20)
    End Sub

    Private Sub PictureBoxField862_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField862.MouseEnter
        ' Field 862 gives 861 \ 30 = 28 and 861 Mod 30 = 21.
        script.ShowUnitInfo(28, 21)
    End Sub

    Private Sub PictureBoxField863_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField863.MouseEnter
        script.ShowUnitInfo(28, 22)
    End Sub

    Private Sub PictureBoxField864_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField864.MouseEnter
        ' Field 864 gives (863 \ 30, 863 Mod 30) = (28, 23).
        script.ShowUnitInfo(28, 23)
    End Sub

    Private Sub PictureBoxField865_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField865.MouseEnter
        script.ShowUnitInfo(28, 24)
    End Sub

    Private Sub PictureBoxField866_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField866.MouseEnter
        ' Field 866 gives 865 \ 30 = 28 and 865 Mod 30 = 25.
        script.ShowUnitInfo(28, 25)
    End Sub

    Private Sub PictureBoxField867_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField867.MouseEnter
        script.ShowUnitInfo(28, 26)
    End Sub

    Private Sub PictureBoxField868_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField868.MouseEnter
        ' Field 868 gives 867 \ 30 = 28 and 867 Mod 30 = 27.
        script.ShowUnitInfo(28, 27)
    End Sub

    ''' <summary>
    ''' Field 869 is on the diagonal: 868 \ 30 = 28 and 868 Mod 30 = 28.
    ''' </summary>
    Private Sub PictureBoxField869_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField869.MouseEnter
        script.ShowUnitInfo(28, 28)
    End Sub

    Private Sub PictureBoxField870_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField870.MouseEnter
        ' Field 870 ends row 28 with 869 \ 30 = 28 and 869 Mod 30 = 29.
        script.ShowUnitInfo(28, 29)
    End Sub

    ''' <summary>
    ''' Field 871 is where row 29 begins, since 870 \ 30 = 29 and 870 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField871_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField871.MouseEnter
        script.ShowUnitInfo(29, 0)
    End Sub

    ''' <summary>
    ''' Leaving this box and entering it again raises MouseEnter again, which repeats the same call
    ''' with the same pair.
    ''' </summary>
    Private Sub PictureBoxField872_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField872.MouseEnter
        ' Field 872 gives (871 \ 30, 871 Mod 30) = (29, 1).
        script.ShowUnitInfo(29, 1)
    End Sub

    Private Sub PictureBoxField873_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField873.MouseEnter
        script.ShowUnitInfo(29, 2)
    End Sub

    Private Sub PictureBoxField874_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField874.MouseEnter
        ' Within row 29 the column is the field number minus 871, so 874 - 871 = 3.
        script.ShowUnitInfo(29, 3)
    End Sub

    Private Sub PictureBoxField875_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField875.MouseEnter
        script.ShowUnitInfo(29, 4)
    End Sub

    Private Sub PictureBoxField876_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField876.MouseEnter
        ' Field 876 gives 875 \ 30 = 29 and 875 Mod 30 = 5.
        script.ShowUnitInfo(29, 5)
    End Sub

    Private Sub PictureBoxField877_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField877.MouseEnter
        script.ShowUnitInfo(29, 6)
    End Sub

    Private Sub PictureBoxField878_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField878.MouseEnter
        ' Field 878 gives (29, 7), and 29 * 30 + 7 + 1 = 878.
        script.ShowUnitInfo(29, 7)
    End Sub

    Private Sub PictureBoxField879_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField879.MouseEnter
        script.ShowUnitInfo(29, 8)
    End Sub

    Private Sub PictureBoxField880_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField880.MouseEnter
        ' Field 880 gives 879 \ 30 = 29 and 879 Mod 30 = 9.
        script.ShowUnitInfo(29, 9)
    End Sub

    Private Sub PictureBoxField881_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField881.MouseEnter
        script.ShowUnitInfo(29, 10)
    End Sub

    Private Sub PictureBoxField882_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField882.MouseEnter
        ' Field 882 gives 881 \ 30 = 29 and 881 Mod 30 = 11.
        script.ShowUnitInfo(29, 11)
    End Sub

    Private Sub PictureBoxField883_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField883.MouseEnter
        script.ShowUnitInfo(29, 12)
    End Sub

    Private Sub PictureBoxField884_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField884.MouseEnter
        ' Field 884 gives (883 \ 30, 883 Mod 30) = (29, 13).
        script.ShowUnitInfo(29, 13)
    End Sub

    Private Sub PictureBoxField885_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField885.MouseEnter
        script.ShowUnitInfo(29, 14)
    End Sub

    Private Sub PictureBoxField886_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField886.MouseEnter
        ' Field 886 gives 885 \ 30 = 29 and 885 Mod 30 = 15.
        script.ShowUnitInfo(29, 15)
    End Sub

    ''' <summary>
    ''' Field 887 gives 886 \ 30 = 29 and 886 Mod 30 = 16. Copying a neighbouring handler without
    ''' changing both literals reports the neighbour's unit, and the compiler does not catch it.
    ''' </summary>
    Private Sub PictureBoxField887_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField887.MouseEnter
        script.ShowUnitInfo(29, 16)
    End Sub

    Private Sub PictureBoxField888_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField888.MouseEnter
        ' Field 888 gives 887 \ 30 = 29 and 887 Mod 30 = 17.
        script.ShowUnitInfo(29, 17)
    End Sub

    Private Sub PictureBoxField889_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField889.MouseEnter
        script.ShowUnitInfo(29, 18)
    End Sub

    Private Sub PictureBoxField890_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField890.MouseEnter
        ' Field 890 gives 889 \ 30 = 29 and 889 Mod 30 = 19.
        script.ShowUnitInfo(29, 19)
    End Sub

    Private Sub PictureBoxField891_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField891.MouseEnter
        script.ShowUnitInfo(29, 20)
    End Sub

    Private Sub PictureBoxField892_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField892.MouseEnter
        ' Field 892 gives 891 \ 30 = 29 and 891 Mod 30 = 21.
        script.ShowUnitInfo(29, 21)
    End Sub

    Private Sub PictureBoxField893_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField893.MouseEnter
        script.ShowUnitInfo(29, 22)
    End Sub

    Private Sub PictureBoxField894_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField894.MouseEnter
        ' Field 894 gives (893 \ 30, 893 Mod 30) = (29, 23).
        script.ShowUnitInfo(29, 23)
    End Sub

    Private Sub PictureBoxField895_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField895.MouseEnter
        script.ShowUnitInfo(29, 24)
    End Sub

    Private Sub PictureBoxField896_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField896.MouseEnter
        ' Field 896 gives 895 \ 30 = 29 and 895 Mod 30 = 25.
        script.ShowUnitInfo(29, 25)
    End Sub

    Private Sub PictureBoxField897_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField897.MouseEnter
        script.ShowUnitInfo(29, 26)
    End Sub

    Private Sub PictureBoxField898_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField898.MouseEnter
        ' Field 898 gives 897 \ 30 = 29 and 897 Mod 30 = 27.
        script.ShowUnitInfo(29, 27)
    End Sub

    Private Sub PictureBoxField899_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField899.MouseEnter
        ' Field 899 gives 898 \ 30 = 29 and 898 Mod 30 = 28.
        script.ShowUnitInfo(29, 28)
    End Sub

    ''' <summary>
    ''' Field 900 is the last square of row 29, since 899 \ 30 = 29 and 899 Mod 30 = 29. The next
    ''' handler starts row 30 at column 0.
    ''' </summary>
    Private Sub PictureBoxField900_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField900.MouseEnter
        ' The pair is also the row 29 diagonal, and reversing it, 29 * 30 + 29 + 1 = 900.
        script.ShowUnitInfo(29, 29)
    End Sub

    ''' <summary>
    ''' Field 901 is where row 30 begins, since 900 \ 30 = 30 and 900 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField901_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField901.MouseEnter
        script.ShowUnitInfo(30, 0)
    End Sub

    ''' <summary>
    ''' Rows 30 and 31 keep the same mapping, and these handlers do no range check of their own, so
    ''' the literals reach ShowUnitInfo unchanged.
    ''' </summary>
    Private Sub PictureBoxField902_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField902.MouseEnter
        ' Field 902 gives (901 \ 30, 901 Mod 30) = (30, 1).
        script.ShowUnitInfo(30, 1)
    End Sub

    Private Sub PictureBoxField903_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField903.MouseEnter
        script.ShowUnitInfo(30, 2)
    End Sub

    Private Sub PictureBoxField904_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField904.MouseEnter
        ' Within row 30 the column is the field number minus 901, so 904 - 901 = 3.
        script.ShowUnitInfo(30, 3)
    End Sub

    Private Sub PictureBoxField905_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField905.MouseEnter
        script.ShowUnitInfo(30, 4)
    End Sub

    Private Sub PictureBoxField906_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField906.MouseEnter
        ' Field 906 gives 905 \ 30 = 30 and 905 Mod 30 = 5.
        script.ShowUnitInfo(30, 5)
    End Sub

    Private Sub PictureBoxField907_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField907.MouseEnter
        script.ShowUnitInfo(30, 6)
    End Sub

    Private Sub PictureBoxField908_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField908.MouseEnter
        ' Field 908 gives (30, 7), and 30 * 30 + 7 + 1 = 908.
        script.ShowUnitInfo(30, 7)
    End Sub

    Private Sub PictureBoxField909_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField909.MouseEnter
        script.ShowUnitInfo(30, 8)
    End Sub

    Private Sub PictureBoxField910_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField910.MouseEnter
        ' Field 910 gives 909 \ 30 = 30 and 909 Mod 30 = 9.
        script.ShowUnitInfo(30, 9)
    End Sub

    Private Sub PictureBoxField911_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField911.MouseEnter
        script.ShowUnitInfo(30, 10)
    End Sub

    Private Sub PictureBoxField912_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField912.MouseEnter
        ' Field 912 gives 911 \ 30 = 30 and 911 Mod 30 = 11.
        script.ShowUnitInfo(30, 11)
    End Sub

    Private Sub PictureBoxField913_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField913.MouseEnter
        script.ShowUnitInfo(30, 12)
    End Sub

    Private Sub PictureBoxField914_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField914.MouseEnter
        ' Field 914 gives (913 \ 30, 913 Mod 30) = (30, 13).
        script.ShowUnitInfo(30, 13)
    End Sub

    ''' <summary>
    ''' Field 915 gives 914 \ 30 = 30 and 914 Mod 30 = 14. Row 30 uses the same 30-wide layout as
    ''' the rows above it.
    ''' </summary>
    Private Sub PictureBoxField915_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField915.MouseEnter
        script.ShowUnitInfo(30, 14)
    End Sub

    Private Sub PictureBoxField916_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField916.MouseEnter
        ' Field 916 gives 915 \ 30 = 30 and 915 Mod 30 = 15.
        script.ShowUnitInfo(30, 15)
    End Sub

    Private Sub PictureBoxField917_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField917.MouseEnter
        script.ShowUnitInfo(30, 16)
    End Sub

    Private Sub PictureBoxField918_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField918.MouseEnter
        ' Field 918 gives 917 \ 30 = 30 and 917 Mod 30 = 17.
        script.ShowUnitInfo(30, 17)
    End Sub

    Private Sub PictureBoxField919_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField919.MouseEnter
        script.ShowUnitInfo(30, 18)
    End Sub

    Private Sub PictureBoxField920_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField920.MouseEnter
        ' Field 920 gives 919 \ 30 = 30 and 919 Mod 30 = 19.
        script.ShowUnitInfo(30, 19)
    End Sub

    Private Sub PictureBoxField921_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField921.MouseEnter
        script.ShowUnitInfo(30, 20)
    End Sub

    Private Sub PictureBoxField922_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField922.MouseEnter
        ' Field 922 gives 921 \ 30 = 30 and 921 Mod 30 = 21.
        script.ShowUnitInfo(30, 21)
    End Sub

    Private Sub PictureBoxField923_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField923.MouseEnter
        script.ShowUnitInfo(30, 22)
    End Sub

    Private Sub PictureBoxField924_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField924.MouseEnter
        ' Field 924 gives (923 \ 30, 923 Mod 30) = (30, 23).
        script.ShowUnitInfo(30, 23)
    End Sub

    Private Sub PictureBoxField925_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField925.MouseEnter
        script.ShowUnitInfo(30, 24)
    End Sub

    Private Sub PictureBoxField926_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField926.MouseEnter
        ' Field 926 gives 925 \ 30 = 30 and 925 Mod 30 = 25.
        script.ShowUnitInfo(30, 25)
    End Sub

    Private Sub PictureBoxField927_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField927.MouseEnter
        script.ShowUnitInfo(30, 26)
    End Sub

    Private Sub PictureBoxField928_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField928.MouseEnter
        ' Field 928 gives 927 \ 30 = 30 and 927 Mod 30 = 27.
        script.ShowUnitInfo(30, 27)
    End Sub

    Private Sub PictureBoxField929_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField929.MouseEnter
        script.ShowUnitInfo(30, 28)
    End Sub

    Private Sub PictureBoxField930_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField930.MouseEnter
        ' Field 930 ends row 30 with 929 \ 30 = 30 and 929 Mod 30 = 29.
        script.ShowUnitInfo(30, 29)
    End Sub

    ''' <summary>
    ''' Field 931 is where row 31 begins, since 930 \ 30 = 31 and 930 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField931_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField931.MouseEnter
        script.ShowUnitInfo(31, 0)
    End Sub

    ''' <summary>
    ''' In row 31 the column is the field number minus 931, which gives columns 0 to 5 for fields
    ''' 931 to 936.
    ''' </summary>
    Private Sub PictureBoxField932_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField932.MouseEnter
        ' Field 932 gives (31, 1), and 31 * 30 + 1 + 1 = 932.
        script.ShowUnitInfo(31, 1)
    End Sub

    Private Sub PictureBoxField933_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField933.MouseEnter
        script.ShowUnitInfo(31, 2)
    End Sub

    Private Sub PictureBoxField934_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField934.MouseEnter
        ' Field 934 gives 933 \ 30 = 31 and 933 Mod 30 = 3.
        script.ShowUnitInfo(31, 3)
    End Sub

    Private Sub PictureBoxField935_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField935.MouseEnter
        ' Field 935 gives 934 \ 30 = 31 and 934 Mod 30 = 4.
        script.ShowUnitInfo(31, 4)
    End Sub

    ''' <summary>
    ''' Field 936 gives 935 \ 30 = 31 and 935 Mod 30 = 5, which matches (31, 5). A handler added
    ''' after this one for field 937 should pass (31, 6) by the same formula.
    ''' </summary>
    Private Sub PictureBoxField936_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxField936.MouseEnter
        script.ShowUnitInfo(31, 5)
    End Sub
End Class
