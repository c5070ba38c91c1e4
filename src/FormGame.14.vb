' Sends mouse input from a grid of PictureBox controls to two routines. Each Click on fields 1607
' to 1800, which are rows 53 to 59, calls Action with a fixed row and column. Each MouseEnter on
' fields 1 to 58, which are rows 0 and 1, calls ShowUnitInfo the same way. Every handler is bound
' to one control by its Handles clause and writes the row (N - 1) \ 30 and the column (N - 1) Mod
' 30 of its field N as literals. The handlers share no state, read neither sender nor e, and need
' no call order, so clicks and hovers may arrive in any sequence.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each map cell is its own PictureBox, and the number in its name fixes the cell: N - 1 = row
    ''' * 30 + column, with rows and columns counted from zero. Here 1607 - 1 = 1606, 1606 \ 30 = 53
    ''' and 1606 Mod 30 = 16, which gives Action(53, 16). A new or renumbered handler must keep this
    ''' formula, or the click acts on a different cell from the one shown.
    ''' </summary>
    Private Sub PictureBoxField1607_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1607.Click
        ' The first argument is the row and the second is the column. Swapping them still
        ' compiles, because both are plain integers, but the action lands on the mirrored cell.
        Call Action(53, 16)
    End Sub
    ''' <summary>
    ''' Field 1608 continues row 53 one column after field 1607: 1607 \ 30 = 53 and 1607 Mod 30 =
    ''' 17. Within a row, the column rises by one as the field number rises by one.
    ''' </summary>
    Private Sub PictureBoxField1608_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1608.Click
        ' The Call keyword is optional in Visual Basic, so writing Action(53, 17) without it would
        ' behave the same.
        Call Action(53, 17)
    End Sub
    ''' <summary>
    ''' Row 53 starts at field 1591, because 53 * 30 + 1 = 1591. The column is the field number
    ''' minus that first field, so field 1609 gives 1609 - 1591 = 18.
    ''' </summary>
    Private Sub PictureBoxField1609_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1609.Click
        Call Action(53, 18)
    End Sub
    ''' <summary>
    ''' Field 1610 ends in 0 but is not a row end: 1609 \ 30 = 53 and 1609 Mod 30 = 19. Only field
    ''' numbers divisible by 30 close a row.
    ''' </summary>
    Private Sub PictureBoxField1610_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1610.Click
        Call Action(53, 19)
    End Sub
    ''' <summary>
    ''' Field 1611 maps to (53, 20). The sender and e parameters are required by the EventHandler
    ''' signature that Handles binds to, even though the body reads neither of them.
    ''' </summary>
    Private Sub PictureBoxField1611_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1611.Click
        ' Nothing here catches exceptions, so any exception raised inside Action leaves this Click
        ' handler and goes back into the Windows Forms event dispatch.
        Call Action(53, 20)
    End Sub
    ''' <summary>
    ''' Field 1612: the zero-based index is 1611 = 53 * 30 + 21, so the call passes (53, 21).
    ''' </summary>
    Private Sub PictureBoxField1612_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1612.Click
        Call Action(53, 21)
    End Sub
    ''' <summary>
    ''' Field 1613: 1612 \ 30 = 53 and 1612 Mod 30 = 22.
    ''' </summary>
    Private Sub PictureBoxField1613_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1613.Click
        Call Action(53, 22)
    End Sub
    ''' <summary>
    ''' Field 1614: the zero-based index 1613, minus the row's base index 1590 (53 * 30), gives
    ''' column 23.
    ''' </summary>
    Private Sub PictureBoxField1614_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1614.Click
        Call Action(53, 23)
    End Sub
    ''' <summary>
    ''' Field 1615 maps to (53, 24). Because the coordinates are literals, searching for that pair
    ''' of numbers leads from a cell back to the handler and control that act on it.
    ''' </summary>
    Private Sub PictureBoxField1615_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1615.Click
        Call Action(53, 24)
    End Sub
    ''' <summary>
    ''' Field 1616: 1615 \ 30 = 53 and 1615 Mod 30 = 25.
    ''' </summary>
    Private Sub PictureBoxField1616_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1616.Click
        Call Action(53, 25)
    End Sub
    ''' <summary>
    ''' Field 1617 is (53, 26). Three cells remain in row 53 after it, at columns 27, 28 and 29.
    ''' </summary>
    Private Sub PictureBoxField1617_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1617.Click
        Call Action(53, 26)
    End Sub
    ''' <summary>
    ''' Field 1618: 1617 = 53 * 30 + 27.
    ''' </summary>
    Private Sub PictureBoxField1618_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1618.Click
        Call Action(53, 27)
    End Sub
    ''' <summary>
    ''' Field 1619 is the second-to-last cell of row 53, since 1618 Mod 30 = 28.
    ''' </summary>
    Private Sub PictureBoxField1619_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1619.Click
        Call Action(53, 28)
    End Sub
    Private Sub PictureBoxField1620_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1620.Click
        ' The column index never goes above 29 in this file, so each row holds 30 cells. Field
        ' 1620 is the last one in row 53: 1619 = 53 * 30 + 29.
        Call Action(53, 29)
    End Sub
    ''' <summary>
    ''' A new row starts every 30 fields. Field 1621 gives 1620 \ 30 = 54 and 1620 Mod 30 = 0, so
    ''' the column resets to 0 and the row goes up by one. A handler that kept counting columns past
    ''' 29 would point at a cell that belongs to the next row.
    ''' </summary>
    Private Sub PictureBoxField1621_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1621.Click
        ' The row and column are fixed numbers here, not read from sender. Pointing this handler
        ' at another control through its Handles clause leaves the arguments unchanged, so that
        ' control would act on cell (54, 0).
        Call Action(54, 0)
    End Sub
    ''' <summary>
    ''' Field 1622 is the second cell of row 54: 1621 \ 30 = 54 and 1621 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField1622_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1622.Click
        ' Handles only compiles when the control is declared WithEvents in this class, which is
        ' what lets the event reach this Private method.
        Call Action(54, 1)
    End Sub
    ''' <summary>
    ''' Field 1623: 1622 \ 30 = 54 and 1622 Mod 30 = 2, so Action receives (54, 2).
    ''' </summary>
    Private Sub PictureBoxField1623_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1623.Click
        Call Action(54, 2)
    End Sub
    Private Sub PictureBoxField1624_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1624.Click
        Call Action(54, 3)
    End Sub
    ''' <summary>
    ''' Field 1625: 1624 - 1620 = 4, where 1620 = 54 * 30 is the zero-based index of column 0 in row
    ''' 54.
    ''' </summary>
    Private Sub PictureBoxField1625_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1625.Click
        Call Action(54, 4)
    End Sub
    Private Sub PictureBoxField1626_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1626.Click
        Call Action(54, 5)
    End Sub
    ''' <summary>
    ''' Field 1627 lands in column 6. The row stays 54 for all thirty fields from 1621 through 1650,
    ''' whose zero-based indexes run from 1620 to 1649.
    ''' </summary>
    Private Sub PictureBoxField1627_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1627.Click
        Call Action(54, 6)
    End Sub
    Private Sub PictureBoxField1628_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1628.Click
        Call Action(54, 7)
    End Sub
    ''' <summary>
    ''' Field 1629: 1628 Mod 30 = 8.
    ''' </summary>
    Private Sub PictureBoxField1629_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1629.Click
        Call Action(54, 8)
    End Sub
    Private Sub PictureBoxField1630_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1630.Click
        Call Action(54, 9)
    End Sub
    ''' <summary>
    ''' Field 1631 gives column 10. The row uses integer division (\) because ordinary division
    ''' would give 1630 / 30 = 54.33..., which is not a whole row number.
    ''' </summary>
    Private Sub PictureBoxField1631_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1631.Click
        Call Action(54, 10)
    End Sub
    Private Sub PictureBoxField1632_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1632.Click
        Call Action(54, 11)
    End Sub
    ''' <summary>
    ''' Field 1633: 1632 = 54 * 30 + 12.
    ''' </summary>
    Private Sub PictureBoxField1633_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1633.Click
        Call Action(54, 12)
    End Sub
    Private Sub PictureBoxField1634_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1634.Click
        Call Action(54, 13)
    End Sub
    ''' <summary>
    ''' Field 1635 is column 14, the fifteenth of the thirty cells in row 54.
    ''' </summary>
    Private Sub PictureBoxField1635_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1635.Click
        Call Action(54, 14)
    End Sub
    Private Sub PictureBoxField1636_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1636.Click
        Call Action(54, 15)
    End Sub
    ''' <summary>
    ''' Field 1637 is in the same column as field 1607, one row further on. Adding 30 to a field
    ''' number adds 1 to the row and keeps the column: 1637 - 30 = 1607, both column 16.
    ''' </summary>
    Private Sub PictureBoxField1637_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1637.Click
        Call Action(54, 16)
    End Sub
    Private Sub PictureBoxField1638_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1638.Click
        Call Action(54, 17)
    End Sub
    ''' <summary>
    ''' Field 1639: 1638 \ 30 = 54 and 1638 Mod 30 = 18.
    ''' </summary>
    Private Sub PictureBoxField1639_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1639.Click
        Call Action(54, 18)
    End Sub
    Private Sub PictureBoxField1640_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1640.Click
        Call Action(54, 19)
    End Sub
    ''' <summary>
    ''' Field 1641 is 1611 + 30, so it has the same column 20 as field 1611, with the row raised
    ''' from 53 to 54.
    ''' </summary>
    Private Sub PictureBoxField1641_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1641.Click
        Call Action(54, 20)
    End Sub
    Private Sub PictureBoxField1642_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1642.Click
        Call Action(54, 21)
    End Sub
    ''' <summary>
    ''' Field 1643: 1642 Mod 30 = 22.
    ''' </summary>
    Private Sub PictureBoxField1643_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1643.Click
        Call Action(54, 22)
    End Sub
    Private Sub PictureBoxField1644_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1644.Click
        Call Action(54, 23)
    End Sub
    ''' <summary>
    ''' Field 1645: 1644 - 1620 = 24.
    ''' </summary>
    Private Sub PictureBoxField1645_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1645.Click
        Call Action(54, 24)
    End Sub
    Private Sub PictureBoxField1646_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1646.Click
        Call Action(54, 25)
    End Sub
    ''' <summary>
    ''' Field 1647: 1646 - 1620 = 26.
    ''' </summary>
    Private Sub PictureBoxField1647_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1647.Click
        Call Action(54, 26)
    End Sub
    Private Sub PictureBoxField1648_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1648.Click
        Call Action(54, 27)
    End Sub
    ''' <summary>
    ''' Field 1649 is (54, 28). The next field, 1650, closes row 54 at column 29, and 1651 wraps to
    ''' (55, 0).
    ''' </summary>
    Private Sub PictureBoxField1649_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1649.Click
        Call Action(54, 28)
    End Sub
    ''' <summary>
    ''' Field 1650 equals 55 * 30, yet it still belongs to row 54 because the formula subtracts 1
    ''' first: 1649 \ 30 = 54 and 1649 Mod 30 = 29. Without the - 1 it would land in row 55, column
    ''' 0.
    ''' </summary>
    Private Sub PictureBoxField1650_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1650.Click
        Call Action(54, 29)
    End Sub
    ''' <summary>
    ''' Row 55 starts at field 1651 because 55 * 30 + 0 + 1 = 1651. The same formula gives 1681 for
    ''' row 56, 1711 for row 57, 1741 for row 58 and 1771 for row 59.
    ''' </summary>
    Private Sub PictureBoxField1651_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1651.Click
        ' Column 0 here pairs with field 1651 = 1650 + 1. The handler for field 1650 passed column
        ' 29 of row 54, so these two neighbouring field numbers sit at opposite ends of
        ' consecutive rows.
        Call Action(55, 0)
    End Sub
    ''' <summary>
    ''' Field 1652: 1651 \ 30 = 55 and 1651 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField1652_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1652.Click
        ' The call returns nothing to this handler, so whatever Action does with (55, 1) is not
        ' seen here.
        Call Action(55, 1)
    End Sub
    Private Sub PictureBoxField1653_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1653.Click
        Call Action(55, 2)
    End Sub
    ''' <summary>
    ''' Field 1654: 1653 - 1650 = 3, where 1650 = 55 * 30 is the zero-based start of row 55.
    ''' </summary>
    Private Sub PictureBoxField1654_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1654.Click
        Call Action(55, 3)
    End Sub
    Private Sub PictureBoxField1655_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1655.Click
        Call Action(55, 4)
    End Sub
    ''' <summary>
    ''' Field 1656 is 1626 + 30, so it shares column 5 with field 1626, one row further on in row
    ''' 55.
    ''' </summary>
    Private Sub PictureBoxField1656_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1656.Click
        Call Action(55, 5)
    End Sub
    Private Sub PictureBoxField1657_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1657.Click
        Call Action(55, 6)
    End Sub
    ''' <summary>
    ''' Field 1658: 1657 Mod 30 = 7, so column 7.
    ''' </summary>
    Private Sub PictureBoxField1658_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1658.Click
        Call Action(55, 7)
    End Sub
    Private Sub PictureBoxField1659_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1659.Click
        Call Action(55, 8)
    End Sub
    ''' <summary>
    ''' Field 1660: 1659 = 55 * 30 + 9.
    ''' </summary>
    Private Sub PictureBoxField1660_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1660.Click
        Call Action(55, 9)
    End Sub
    Private Sub PictureBoxField1661_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1661.Click
        Call Action(55, 10)
    End Sub
    ''' <summary>
    ''' Field 1662 gives (55, 11): 1661 \ 30 = 55 and 1661 Mod 30 = 11.
    ''' </summary>
    Private Sub PictureBoxField1662_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1662.Click
        Call Action(55, 11)
    End Sub
    Private Sub PictureBoxField1663_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1663.Click
        Call Action(55, 12)
    End Sub
    ''' <summary>
    ''' Field 1664: 1663 - 1650 = 13.
    ''' </summary>
    Private Sub PictureBoxField1664_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1664.Click
        Call Action(55, 13)
    End Sub
    Private Sub PictureBoxField1665_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1665.Click
        Call Action(55, 14)
    End Sub
    ''' <summary>
    ''' Field 1666: 1665 Mod 30 = 15.
    ''' </summary>
    Private Sub PictureBoxField1666_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1666.Click
        Call Action(55, 15)
    End Sub
    Private Sub PictureBoxField1667_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1667.Click
        Call Action(55, 16)
    End Sub
    ''' <summary>
    ''' Field 1668 is 1608 + 60, so it has column 17 like field 1608, two rows further on.
    ''' </summary>
    Private Sub PictureBoxField1668_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1668.Click
        Call Action(55, 17)
    End Sub
    Private Sub PictureBoxField1669_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1669.Click
        Call Action(55, 18)
    End Sub
    ''' <summary>
    ''' Field 1670: 1669 \ 30 = 55 and 1669 Mod 30 = 19.
    ''' </summary>
    Private Sub PictureBoxField1670_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1670.Click
        Call Action(55, 19)
    End Sub
    Private Sub PictureBoxField1671_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1671.Click
        Call Action(55, 20)
    End Sub
    ''' <summary>
    ''' Field 1672 shares column 21 with fields 1612 and 1642 in rows 53 and 54, because 1672 - 60 =
    ''' 1612.
    ''' </summary>
    Private Sub PictureBoxField1672_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1672.Click
        Call Action(55, 21)
    End Sub
    Private Sub PictureBoxField1673_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1673.Click
        Call Action(55, 22)
    End Sub
    ''' <summary>
    ''' Field 1674: 1673 - 1650 = 23.
    ''' </summary>
    Private Sub PictureBoxField1674_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1674.Click
        Call Action(55, 23)
    End Sub
    Private Sub PictureBoxField1675_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1675.Click
        Call Action(55, 24)
    End Sub
    ''' <summary>
    ''' Field 1676: 1675 Mod 30 = 25.
    ''' </summary>
    Private Sub PictureBoxField1676_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1676.Click
        Call Action(55, 25)
    End Sub
    Private Sub PictureBoxField1677_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1677.Click
        Call Action(55, 26)
    End Sub
    ''' <summary>
    ''' Field 1678: 1677 Mod 30 = 27.
    ''' </summary>
    Private Sub PictureBoxField1678_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1678.Click
        Call Action(55, 27)
    End Sub
    Private Sub PictureBoxField1679_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1679.Click
        Call Action(55, 28)
    End Sub
    ''' <summary>
    ''' Field 1680 = 56 * 30 closes row 55: 1679 \ 30 = 55 and 1679 Mod 30 = 29, the highest column.
    ''' </summary>
    Private Sub PictureBoxField1680_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1680.Click
        Call Action(55, 29)
    End Sub
    ''' <summary>
    ''' Every Click handler does only this one call, with no checks of its own. Any test of whose
    ''' turn it is, or whether the cell is a legal target, has to happen inside Action.
    ''' </summary>
    Private Sub PictureBoxField1681_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1681.Click
        ' Row 56 begins here: 1680 \ 30 = 56 and 1680 Mod 30 = 0.
        Call Action(56, 0)
    End Sub
    Private Sub PictureBoxField1682_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1682.Click
        ' The Private modifier keeps this handler callable only from inside FormGame. The event
        ' still reaches it because Handles wires it up within the class.
        Call Action(56, 1)
    End Sub
    Private Sub PictureBoxField1683_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1683.Click
        Call Action(56, 2)
    End Sub
    ''' <summary>
    ''' Field 1684: 1683 - 1680 = 3.
    ''' </summary>
    Private Sub PictureBoxField1684_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1684.Click
        Call Action(56, 3)
    End Sub
    Private Sub PictureBoxField1685_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1685.Click
        Call Action(56, 4)
    End Sub
    ''' <summary>
    ''' Field 1686: 1685 \ 30 = 56 and 1685 Mod 30 = 5.
    ''' </summary>
    Private Sub PictureBoxField1686_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1686.Click
        Call Action(56, 5)
    End Sub
    Private Sub PictureBoxField1687_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1687.Click
        Call Action(56, 6)
    End Sub
    ''' <summary>
    ''' Field 1688 is 1658 + 30, column 7 again, now in row 56.
    ''' </summary>
    Private Sub PictureBoxField1688_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1688.Click
        Call Action(56, 7)
    End Sub
    Private Sub PictureBoxField1689_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1689.Click
        Call Action(56, 8)
    End Sub
    ''' <summary>
    ''' Field 1690: 1689 Mod 30 = 9.
    ''' </summary>
    Private Sub PictureBoxField1690_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1690.Click
        Call Action(56, 9)
    End Sub
    Private Sub PictureBoxField1691_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1691.Click
        Call Action(56, 10)
    End Sub
    ''' <summary>
    ''' Field 1692: 1691 = 56 * 30 + 11.
    ''' </summary>
    Private Sub PictureBoxField1692_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1692.Click
        Call Action(56, 11)
    End Sub
    Private Sub PictureBoxField1693_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1693.Click
        Call Action(56, 12)
    End Sub
    ''' <summary>
    ''' Field 1694: 1693 - 1680 = 13.
    ''' </summary>
    Private Sub PictureBoxField1694_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1694.Click
        Call Action(56, 13)
    End Sub
    Private Sub PictureBoxField1695_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1695.Click
        Call Action(56, 14)
    End Sub
    ''' <summary>
    ''' Field 1696: 1695 \ 30 = 56 and 1695 Mod 30 = 15.
    ''' </summary>
    Private Sub PictureBoxField1696_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1696.Click
        Call Action(56, 15)
    End Sub
    Private Sub PictureBoxField1697_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1697.Click
        Call Action(56, 16)
    End Sub
    ''' <summary>
    ''' Field 1698: 1697 Mod 30 = 17.
    ''' </summary>
    Private Sub PictureBoxField1698_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1698.Click
        Call Action(56, 17)
    End Sub
    Private Sub PictureBoxField1699_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1699.Click
        Call Action(56, 18)
    End Sub
    ''' <summary>
    ''' Field 1700 is a round number but not a row boundary: 1699 = 56 * 30 + 19, so column 19.
    ''' </summary>
    Private Sub PictureBoxField1700_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1700.Click
        Call Action(56, 19)
    End Sub
    Private Sub PictureBoxField1701_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1701.Click
        Call Action(56, 20)
    End Sub
    ''' <summary>
    ''' Field 1702: 1701 - 1680 = 21.
    ''' </summary>
    Private Sub PictureBoxField1702_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1702.Click
        Call Action(56, 21)
    End Sub
    Private Sub PictureBoxField1703_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1703.Click
        Call Action(56, 22)
    End Sub
    ''' <summary>
    ''' Field 1704: 1703 Mod 30 = 23.
    ''' </summary>
    Private Sub PictureBoxField1704_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1704.Click
        Call Action(56, 23)
    End Sub
    Private Sub PictureBoxField1705_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1705.Click
        Call Action(56, 24)
    End Sub
    ''' <summary>
    ''' Field 1706: 1705 \ 30 = 56 and 1705 Mod 30 = 25.
    ''' </summary>
    Private Sub PictureBoxField1706_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1706.Click
        Call Action(56, 25)
    End Sub
    Private Sub PictureBoxField1707_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1707.Click
        Call Action(56, 26)
    End Sub
    ''' <summary>
    ''' Field 1708: 1707 - 1680 = 27.
    ''' </summary>
    Private Sub PictureBoxField1708_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1708.Click
        Call Action(56, 27)
    End Sub
    Private Sub PictureBoxField1709_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1709.Click
        Call Action(56, 28)
    End Sub
    ''' <summary>
    ''' Field 1710 = 57 * 30 is the last cell of row 56, at column 29.
    ''' </summary>
    Private Sub PictureBoxField1710_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1710.Click
        Call Action(56, 29)
    End Sub
    ''' <summary>
    ''' Field 1711 starts row 57: 1710 \ 30 = 57 and 1710 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField1711_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1711.Click
        Call Action(57, 0)
    End Sub
    Private Sub PictureBoxField1712_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1712.Click
        Call Action(57, 1)
    End Sub
    ''' <summary>
    ''' Field 1713: 1712 - 1710 = 2.
    ''' </summary>
    Private Sub PictureBoxField1713_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1713.Click
        Call Action(57, 2)
    End Sub
    Private Sub PictureBoxField1714_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1714.Click
        Call Action(57, 3)
    End Sub
    ''' <summary>
    ''' Field 1715: 1714 - 1710 = 4.
    ''' </summary>
    Private Sub PictureBoxField1715_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1715.Click
        Call Action(57, 4)
    End Sub
    Private Sub PictureBoxField1716_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1716.Click
        Call Action(57, 5)
    End Sub
    ''' <summary>
    ''' Field 1717: 1716 Mod 30 = 6.
    ''' </summary>
    Private Sub PictureBoxField1717_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1717.Click
        Call Action(57, 6)
    End Sub
    Private Sub PictureBoxField1718_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1718.Click
        Call Action(57, 7)
    End Sub
    ''' <summary>
    ''' Field 1719: 1718 = 57 * 30 + 8.
    ''' </summary>
    Private Sub PictureBoxField1719_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1719.Click
        Call Action(57, 8)
    End Sub
    Private Sub PictureBoxField1720_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1720.Click
        Call Action(57, 9)
    End Sub
    ''' <summary>
    ''' Field 1721 = 1691 + 30, so it repeats column 10 of field 1691 one row further on, in row 57.
    ''' </summary>
    Private Sub PictureBoxField1721_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1721.Click
        Call Action(57, 10)
    End Sub
    Private Sub PictureBoxField1722_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1722.Click
        Call Action(57, 11)
    End Sub
    ''' <summary>
    ''' Field 1723: 1722 \ 30 = 57 and 1722 Mod 30 = 12.
    ''' </summary>
    Private Sub PictureBoxField1723_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1723.Click
        Call Action(57, 12)
    End Sub
    Private Sub PictureBoxField1724_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1724.Click
        Call Action(57, 13)
    End Sub
    ''' <summary>
    ''' Field 1725: 1724 \ 30 = 57 and 1724 Mod 30 = 14.
    ''' </summary>
    Private Sub PictureBoxField1725_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1725.Click
        Call Action(57, 14)
    End Sub
    Private Sub PictureBoxField1726_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1726.Click
        Call Action(57, 15)
    End Sub
    ''' <summary>
    ''' Field 1727 is in column 16, like field 1607, four rows further on: 1727 - 1607 = 120 = 4 *
    ''' 30.
    ''' </summary>
    Private Sub PictureBoxField1727_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1727.Click
        Call Action(57, 16)
    End Sub
    Private Sub PictureBoxField1728_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1728.Click
        Call Action(57, 17)
    End Sub
    ''' <summary>
    ''' Field 1729: 1728 Mod 30 = 18.
    ''' </summary>
    Private Sub PictureBoxField1729_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1729.Click
        Call Action(57, 18)
    End Sub
    Private Sub PictureBoxField1730_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1730.Click
        Call Action(57, 19)
    End Sub
    ''' <summary>
    ''' Field 1731: 1730 Mod 30 = 20.
    ''' </summary>
    Private Sub PictureBoxField1731_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1731.Click
        Call Action(57, 20)
    End Sub
    Private Sub PictureBoxField1732_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1732.Click
        Call Action(57, 21)
    End Sub
    ''' <summary>
    ''' Field 1733: 1732 - 1710 = 22.
    ''' </summary>
    Private Sub PictureBoxField1733_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1733.Click
        Call Action(57, 22)
    End Sub
    Private Sub PictureBoxField1734_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1734.Click
        Call Action(57, 23)
    End Sub
    ''' <summary>
    ''' Field 1735: 1734 - 1710 = 24.
    ''' </summary>
    Private Sub PictureBoxField1735_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1735.Click
        Call Action(57, 24)
    End Sub
    Private Sub PictureBoxField1736_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1736.Click
        Call Action(57, 25)
    End Sub
    ''' <summary>
    ''' Field 1737: 1736 \ 30 = 57 and 1736 Mod 30 = 26.
    ''' </summary>
    Private Sub PictureBoxField1737_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1737.Click
        Call Action(57, 26)
    End Sub
    Private Sub PictureBoxField1738_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1738.Click
        Call Action(57, 27)
    End Sub
    ''' <summary>
    ''' Field 1739: 1738 Mod 30 = 28.
    ''' </summary>
    Private Sub PictureBoxField1739_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1739.Click
        Call Action(57, 28)
    End Sub
    ''' <summary>
    ''' Field 1740 = 58 * 30 ends row 57 at column 29, since 1739 \ 30 = 57.
    ''' </summary>
    Private Sub PictureBoxField1740_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1740.Click
        Call Action(57, 29)
    End Sub
    ''' <summary>
    ''' Field 1741 opens row 58: 1740 \ 30 = 58 and 1740 Mod 30 = 0.
    ''' </summary>
    Private Sub PictureBoxField1741_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1741.Click
        Call Action(58, 0)
    End Sub
    Private Sub PictureBoxField1742_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1742.Click
        Call Action(58, 1)
    End Sub
    ''' <summary>
    ''' Field 1743: 1742 - 1740 = 2.
    ''' </summary>
    Private Sub PictureBoxField1743_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1743.Click
        Call Action(58, 2)
    End Sub
    Private Sub PictureBoxField1744_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1744.Click
        Call Action(58, 3)
    End Sub
    ''' <summary>
    ''' Field 1745: 1744 - 1740 = 4.
    ''' </summary>
    Private Sub PictureBoxField1745_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1745.Click
        Call Action(58, 4)
    End Sub
    Private Sub PictureBoxField1746_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1746.Click
        Call Action(58, 5)
    End Sub
    ''' <summary>
    ''' Field 1747: 1746 Mod 30 = 6.
    ''' </summary>
    Private Sub PictureBoxField1747_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1747.Click
        Call Action(58, 6)
    End Sub
    Private Sub PictureBoxField1748_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1748.Click
        Call Action(58, 7)
    End Sub
    ''' <summary>
    ''' Field 1749: 1748 = 58 * 30 + 8.
    ''' </summary>
    Private Sub PictureBoxField1749_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1749.Click
        Call Action(58, 8)
    End Sub
    Private Sub PictureBoxField1750_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1750.Click
        Call Action(58, 9)
    End Sub
    ''' <summary>
    ''' Field 1751: 1750 \ 30 = 58 and 1750 Mod 30 = 10.
    ''' </summary>
    Private Sub PictureBoxField1751_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1751.Click
        Call Action(58, 10)
    End Sub
    Private Sub PictureBoxField1752_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1752.Click
        Call Action(58, 11)
    End Sub
    ''' <summary>
    ''' Field 1753: 1752 - 1740 = 12.
    ''' </summary>
    Private Sub PictureBoxField1753_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1753.Click
        Call Action(58, 12)
    End Sub
    Private Sub PictureBoxField1754_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1754.Click
        Call Action(58, 13)
    End Sub
    ''' <summary>
    ''' Field 1755 is 1725 + 30, column 14 again, in row 58.
    ''' </summary>
    Private Sub PictureBoxField1755_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1755.Click
        Call Action(58, 14)
    End Sub
    Private Sub PictureBoxField1756_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1756.Click
        Call Action(58, 15)
    End Sub
    ''' <summary>
    ''' Field 1757: 1756 Mod 30 = 16.
    ''' </summary>
    Private Sub PictureBoxField1757_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1757.Click
        Call Action(58, 16)
    End Sub
    Private Sub PictureBoxField1758_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1758.Click
        Call Action(58, 17)
    End Sub
    ''' <summary>
    ''' Field 1759: 1758 Mod 30 = 18.
    ''' </summary>
    Private Sub PictureBoxField1759_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1759.Click
        Call Action(58, 18)
    End Sub
    Private Sub PictureBoxField1760_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1760.Click
        Call Action(58, 19)
    End Sub
    ''' <summary>
    ''' Field 1761: 1760 - 1740 = 20.
    ''' </summary>
    Private Sub PictureBoxField1761_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1761.Click
        Call Action(58, 20)
    End Sub
    Private Sub PictureBoxField1762_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1762.Click
        Call Action(58, 21)
    End Sub
    ''' <summary>
    ''' Field 1763: 1762 \ 30 = 58 and 1762 Mod 30 = 22.
    ''' </summary>
    Private Sub PictureBoxField1763_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1763.Click
        Call Action(58, 22)
    End Sub
    Private Sub PictureBoxField1764_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1764.Click
        Call Action(58, 23)
    End Sub
    ''' <summary>
    ''' Field 1765: 1764 - 1740 = 24.
    ''' </summary>
    Private Sub PictureBoxField1765_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1765.Click
        Call Action(58, 24)
    End Sub
    Private Sub PictureBoxField1766_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1766.Click
        Call Action(58, 25)
    End Sub
    ''' <summary>
    ''' Field 1767: 1766 Mod 30 = 26.
    ''' </summary>
    Private Sub PictureBoxField1767_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1767.Click
        Call Action(58, 26)
    End Sub
    Private Sub PictureBoxField1768_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1768.Click
        Call Action(58, 27)
    End Sub
    ''' <summary>
    ''' Field 1769 is (58, 28), one cell before the end of row 58.
    ''' </summary>
    Private Sub PictureBoxField1769_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1769.Click
        Call Action(58, 28)
    End Sub
    ''' <summary>
    ''' Field 1770 = 59 * 30 closes row 58: 1769 \ 30 = 58 and 1769 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField1770_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1770.Click
        Call Action(58, 29)
    End Sub
    ''' <summary>
    ''' Field 1771 opens row 59, the highest row any Click handler in this file passes to Action:
    ''' 1770 \ 30 = 59.
    ''' </summary>
    Private Sub PictureBoxField1771_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1771.Click
        ' Row 59, column 0 is the first cell of the row. Field 1771 gets it because 1771 - 1 =
        ' 1770 divides evenly by 30.
        Call Action(59, 0)
    End Sub
    Private Sub PictureBoxField1772_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1772.Click
        Call Action(59, 1)
    End Sub
    ''' <summary>
    ''' Field 1773: 1772 - 1770 = 2.
    ''' </summary>
    Private Sub PictureBoxField1773_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1773.Click
        Call Action(59, 2)
    End Sub
    Private Sub PictureBoxField1774_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1774.Click
        Call Action(59, 3)
    End Sub
    ''' <summary>
    ''' Field 1775: 1774 Mod 30 = 4.
    ''' </summary>
    Private Sub PictureBoxField1775_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1775.Click
        Call Action(59, 4)
    End Sub
    Private Sub PictureBoxField1776_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1776.Click
        Call Action(59, 5)
    End Sub
    ''' <summary>
    ''' Field 1777: 1776 \ 30 = 59 and 1776 Mod 30 = 6.
    ''' </summary>
    Private Sub PictureBoxField1777_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1777.Click
        Call Action(59, 6)
    End Sub
    Private Sub PictureBoxField1778_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1778.Click
        Call Action(59, 7)
    End Sub
    ''' <summary>
    ''' Field 1779: 1778 = 59 * 30 + 8.
    ''' </summary>
    Private Sub PictureBoxField1779_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1779.Click
        Call Action(59, 8)
    End Sub
    Private Sub PictureBoxField1780_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1780.Click
        Call Action(59, 9)
    End Sub
    ''' <summary>
    ''' Field 1781: 1780 - 1770 = 10.
    ''' </summary>
    Private Sub PictureBoxField1781_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1781.Click
        Call Action(59, 10)
    End Sub
    Private Sub PictureBoxField1782_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1782.Click
        Call Action(59, 11)
    End Sub
    ''' <summary>
    ''' Field 1783: 1782 Mod 30 = 12.
    ''' </summary>
    Private Sub PictureBoxField1783_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1783.Click
        Call Action(59, 12)
    End Sub
    Private Sub PictureBoxField1784_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1784.Click
        Call Action(59, 13)
    End Sub
    ''' <summary>
    ''' Field 1785: 1784 \ 30 = 59 and 1784 Mod 30 = 14.
    ''' </summary>
    Private Sub PictureBoxField1785_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1785.Click
        Call Action(59, 14)
    End Sub
    Private Sub PictureBoxField1786_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1786.Click
        Call Action(59, 15)
    End Sub
    ''' <summary>
    ''' Field 1787 is in column 16, like field 1607, six rows further on: 1787 - 1607 = 180 = 6 *
    ''' 30.
    ''' </summary>
    Private Sub PictureBoxField1787_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1787.Click
        Call Action(59, 16)
    End Sub
    Private Sub PictureBoxField1788_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1788.Click
        Call Action(59, 17)
    End Sub
    ''' <summary>
    ''' Field 1789: 1788 Mod 30 = 18.
    ''' </summary>
    Private Sub PictureBoxField1789_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1789.Click
        Call Action(59, 18)
    End Sub
    Private Sub PictureBoxField1790_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1790.Click
        Call Action(59, 19)
    End Sub
    ''' <summary>
    ''' Field 1791: 1790 - 1770 = 20.
    ''' </summary>
    Private Sub PictureBoxField1791_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1791.Click
        Call Action(59, 20)
    End Sub
    Private Sub PictureBoxField1792_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1792.Click
        Call Action(59, 21)
    End Sub
    ''' <summary>
    ''' Field 1793: 1792 \ 30 = 59 and 1792 Mod 30 = 22.
    ''' </summary>
    Private Sub PictureBoxField1793_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1793.Click
        Call Action(59, 22)
    End Sub
    Private Sub PictureBoxField1794_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1794.Click
        Call Action(59, 23)
    End Sub
    ''' <summary>
    ''' Field 1795: 1794 - 1770 = 24.
    ''' </summary>
    Private Sub PictureBoxField1795_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1795.Click
        Call Action(59, 24)
    End Sub
    Private Sub PictureBoxField1796_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1796.Click
        Call Action(59, 25)
    End Sub
    ''' <summary>
    ''' Field 1797: 1796 Mod 30 = 26.
    ''' </summary>
    Private Sub PictureBoxField1797_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1797.Click
        Call Action(59, 26)
    End Sub
    Private Sub PictureBoxField1798_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1798.Click
        Call Action(59, 27)
    End Sub
    ''' <summary>
    ''' Field 1799 is the second-to-last cell: 1798 \ 30 = 59 and 1798 Mod 30 = 28.
    ''' </summary>
    Private Sub PictureBoxField1799_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1799.Click
        Call Action(59, 28)
    End Sub
    ''' <summary>
    ''' Field 1800 is the highest number handled in this file and maps to the last cell, (59, 29):
    ''' 1799 \ 30 = 59 and 1799 Mod 30 = 29. So rows 0 to 59 with 30 columns each give 60 * 30 =
    ''' 1800 cells.
    ''' </summary>
    Private Sub PictureBoxField1800_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1800.Click
        ' Handles ties this method to the control by its member name. If the control is renamed or
        ' removed, the build fails here rather than the click silently doing nothing. Two methods
        ' that handle the same event would both run on each click.
        Call Action(59, 29)
    End Sub

    ''' <summary>
    ''' Hover uses the same numbering as Click, so field N shows the unit on the cell that a click
    ''' on field N acts upon. Field 1 is (0, 0) because 1 - 1 = 0 gives row 0 and column 0.
    ''' </summary>
    Private Sub PictureBoxField1_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField1.MouseEnter
        ' MouseEnter fires once each time the pointer crosses into the control, not on every move
        ' inside it. The info shown therefore changes only when the pointer moves to a different
        ' cell. This handler never calls Action, and the Click handlers never call ShowUnitInfo.
        Call ShowUnitInfo(0, 0)
    End Sub
    ''' <summary>
    ''' Field 2 gives (0, 1): 1 \ 30 = 0 and 1 Mod 30 = 1. In row 0 the column is simply the field
    ''' number minus 1.
    ''' </summary>
    Private Sub PictureBoxField2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField2.MouseEnter
        ' The call passes only coordinates. Whatever ShowUnitInfo displays for (0, 1) is looked up
        ' inside that routine, not here.
        Call ShowUnitInfo(0, 1)
    End Sub
    Private Sub PictureBoxField3_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField3.MouseEnter
        Call ShowUnitInfo(0, 2)
    End Sub
    ''' <summary>
    ''' Field 4: 4 - 1 = 3, so column 3 of row 0.
    ''' </summary>
    Private Sub PictureBoxField4_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField4.MouseEnter
        Call ShowUnitInfo(0, 3)
    End Sub
    Private Sub PictureBoxField5_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField5.MouseEnter
        Call ShowUnitInfo(0, 4)
    End Sub
    ''' <summary>
    ''' Field 6: 5 Mod 30 = 5.
    ''' </summary>
    Private Sub PictureBoxField6_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField6.MouseEnter
        Call ShowUnitInfo(0, 5)
    End Sub
    Private Sub PictureBoxField7_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField7.MouseEnter
        Call ShowUnitInfo(0, 6)
    End Sub
    ''' <summary>
    ''' Field 8: 7 \ 30 = 0 and 7 Mod 30 = 7.
    ''' </summary>
    Private Sub PictureBoxField8_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField8.MouseEnter
        Call ShowUnitInfo(0, 7)
    End Sub
    Private Sub PictureBoxField9_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField9.MouseEnter
        Call ShowUnitInfo(0, 8)
    End Sub
    ''' <summary>
    ''' Field 10 is not a row end even though it ends in 0: 9 Mod 30 = 9.
    ''' </summary>
    Private Sub PictureBoxField10_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField10.MouseEnter
        Call ShowUnitInfo(0, 9)
    End Sub
    Private Sub PictureBoxField11_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField11.MouseEnter
        Call ShowUnitInfo(0, 10)
    End Sub
    ''' <summary>
    ''' Field 12: 11 Mod 30 = 11.
    ''' </summary>
    Private Sub PictureBoxField12_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField12.MouseEnter
        Call ShowUnitInfo(0, 11)
    End Sub
    Private Sub PictureBoxField13_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField13.MouseEnter
        Call ShowUnitInfo(0, 12)
    End Sub
    ''' <summary>
    ''' Field 14: the zero-based index is 13, which is below 30, so the row is 0.
    ''' </summary>
    Private Sub PictureBoxField14_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField14.MouseEnter
        Call ShowUnitInfo(0, 13)
    End Sub
    Private Sub PictureBoxField15_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField15.MouseEnter
        Call ShowUnitInfo(0, 14)
    End Sub
    ''' <summary>
    ''' Field 16: 15 \ 30 = 0 and 15 Mod 30 = 15.
    ''' </summary>
    Private Sub PictureBoxField16_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField16.MouseEnter
        Call ShowUnitInfo(0, 15)
    End Sub
    Private Sub PictureBoxField17_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField17.MouseEnter
        Call ShowUnitInfo(0, 16)
    End Sub
    ''' <summary>
    ''' Field 18: 17 Mod 30 = 17.
    ''' </summary>
    Private Sub PictureBoxField18_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField18.MouseEnter
        Call ShowUnitInfo(0, 17)
    End Sub
    Private Sub PictureBoxField19_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField19.MouseEnter
        Call ShowUnitInfo(0, 18)
    End Sub
    ''' <summary>
    ''' Field 20: 19 \ 30 = 0, so it is still row 0, at column 19.
    ''' </summary>
    Private Sub PictureBoxField20_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField20.MouseEnter
        Call ShowUnitInfo(0, 19)
    End Sub
    Private Sub PictureBoxField21_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField21.MouseEnter
        Call ShowUnitInfo(0, 20)
    End Sub
    ''' <summary>
    ''' Field 22: 21 Mod 30 = 21.
    ''' </summary>
    Private Sub PictureBoxField22_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField22.MouseEnter
        Call ShowUnitInfo(0, 21)
    End Sub
    Private Sub PictureBoxField23_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField23.MouseEnter
        Call ShowUnitInfo(0, 22)
    End Sub
    ''' <summary>
    ''' Field 24: 23 \ 30 = 0 and 23 Mod 30 = 23.
    ''' </summary>
    Private Sub PictureBoxField24_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField24.MouseEnter
        Call ShowUnitInfo(0, 23)
    End Sub
    Private Sub PictureBoxField25_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField25.MouseEnter
        Call ShowUnitInfo(0, 24)
    End Sub
    ''' <summary>
    ''' Field 26: 25 Mod 30 = 25.
    ''' </summary>
    Private Sub PictureBoxField26_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField26.MouseEnter
        Call ShowUnitInfo(0, 25)
    End Sub
    Private Sub PictureBoxField27_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField27.MouseEnter
        Call ShowUnitInfo(0, 26)
    End Sub
    ''' <summary>
    ''' Field 28: column 27, two cells before the end of row 0.
    ''' </summary>
    Private Sub PictureBoxField28_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField28.MouseEnter
        Call ShowUnitInfo(0, 27)
    End Sub
    Private Sub PictureBoxField29_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField29.MouseEnter
        Call ShowUnitInfo(0, 28)
    End Sub
    ''' <summary>
    ''' Field 30 is the last cell of row 0: 29 \ 30 = 0 and 29 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField30_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField30.MouseEnter
        ' MouseEnter uses the plain EventArgs signature, so the handler gets no pointer position.
        ' The cell comes only from these two literals.
        Call ShowUnitInfo(0, 29)
    End Sub
    ''' <summary>
    ''' Field 31 opens row 1: 30 \ 30 = 1 and 30 Mod 30 = 0. This is the same row break as in the
    ''' Click handlers, every 30 fields.
    ''' </summary>
    Private Sub PictureBoxField31_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField31.MouseEnter
        ' The arguments use the same (row, column) order as Action. Passing them the other way
        ' round would show the unit of the mirrored cell, not the one under the pointer.
        Call ShowUnitInfo(1, 0)
    End Sub
    ''' <summary>
    ''' Field 32 directly follows field 31 in row 1: 31 \ 30 = 1 and 31 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField32_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField32.MouseEnter
        ' Hovering changes nothing that Action reads through these handlers. Only the ShowUnitInfo
        ' call happens, so moving the pointer across cells takes no turn or move.
        Call ShowUnitInfo(1, 1)
    End Sub
    Private Sub PictureBoxField33_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField33.MouseEnter
        Call ShowUnitInfo(1, 2)
    End Sub
    ''' <summary>
    ''' Field 34 is 4 + 30, so it has column 3 like field 4, but in row 1.
    ''' </summary>
    Private Sub PictureBoxField34_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField34.MouseEnter
        Call ShowUnitInfo(1, 3)
    End Sub
    Private Sub PictureBoxField35_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField35.MouseEnter
        Call ShowUnitInfo(1, 4)
    End Sub
    ''' <summary>
    ''' Field 36: 35 - 30 = 5, where 30 = 1 * 30 is the zero-based start of row 1.
    ''' </summary>
    Private Sub PictureBoxField36_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField36.MouseEnter
        Call ShowUnitInfo(1, 5)
    End Sub
    Private Sub PictureBoxField37_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField37.MouseEnter
        Call ShowUnitInfo(1, 6)
    End Sub
    ''' <summary>
    ''' Field 38: 37 Mod 30 = 7.
    ''' </summary>
    Private Sub PictureBoxField38_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField38.MouseEnter
        Call ShowUnitInfo(1, 7)
    End Sub
    Private Sub PictureBoxField39_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField39.MouseEnter
        Call ShowUnitInfo(1, 8)
    End Sub
    ''' <summary>
    ''' Field 40: 39 - 30 = 9.
    ''' </summary>
    Private Sub PictureBoxField40_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField40.MouseEnter
        Call ShowUnitInfo(1, 9)
    End Sub
    Private Sub PictureBoxField41_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField41.MouseEnter
        Call ShowUnitInfo(1, 10)
    End Sub
    ''' <summary>
    ''' Field 42: 41 \ 30 = 1 and 41 Mod 30 = 11.
    ''' </summary>
    Private Sub PictureBoxField42_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField42.MouseEnter
        Call ShowUnitInfo(1, 11)
    End Sub
    Private Sub PictureBoxField43_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField43.MouseEnter
        Call ShowUnitInfo(1, 12)
    End Sub
    ''' <summary>
    ''' Field 44: 43 Mod 30 = 13.
    ''' </summary>
    Private Sub PictureBoxField44_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField44.MouseEnter
        Call ShowUnitInfo(1, 13)
    End Sub
    Private Sub PictureBoxField45_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField45.MouseEnter
        Call ShowUnitInfo(1, 14)
    End Sub
    ''' <summary>
    ''' Field 46 is 16 + 30, so it has column 15, in row 1.
    ''' </summary>
    Private Sub PictureBoxField46_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField46.MouseEnter
        Call ShowUnitInfo(1, 15)
    End Sub
    Private Sub PictureBoxField47_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField47.MouseEnter
        Call ShowUnitInfo(1, 16)
    End Sub
    ''' <summary>
    ''' Field 48: 47 - 30 = 17.
    ''' </summary>
    Private Sub PictureBoxField48_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField48.MouseEnter
        Call ShowUnitInfo(1, 17)
    End Sub
    Private Sub PictureBoxField49_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField49.MouseEnter
        Call ShowUnitInfo(1, 18)
    End Sub
    ''' <summary>
    ''' Field 50: 49 Mod 30 = 19.
    ''' </summary>
    Private Sub PictureBoxField50_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField50.MouseEnter
        Call ShowUnitInfo(1, 19)
    End Sub
    Private Sub PictureBoxField51_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField51.MouseEnter
        Call ShowUnitInfo(1, 20)
    End Sub
    ''' <summary>
    ''' Field 52: 51 \ 30 = 1 and 51 Mod 30 = 21.
    ''' </summary>
    Private Sub PictureBoxField52_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField52.MouseEnter
        Call ShowUnitInfo(1, 21)
    End Sub
    Private Sub PictureBoxField53_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField53.MouseEnter
        Call ShowUnitInfo(1, 22)
    End Sub
    ''' <summary>
    ''' Field 54: 53 - 30 = 23.
    ''' </summary>
    Private Sub PictureBoxField54_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField54.MouseEnter
        Call ShowUnitInfo(1, 23)
    End Sub
    Private Sub PictureBoxField55_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField55.MouseEnter
        Call ShowUnitInfo(1, 24)
    End Sub
    ''' <summary>
    ''' Field 56: 55 \ 30 = 1 and 55 Mod 30 = 25.
    ''' </summary>
    Private Sub PictureBoxField56_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField56.MouseEnter
        Call ShowUnitInfo(1, 25)
    End Sub
    ''' <summary>
    ''' Field 57 is (1, 26), because 56 - 30 = 26.
    ''' </summary>
    Private Sub PictureBoxField57_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField57.MouseEnter
        Call ShowUnitInfo(1, 26)
    End Sub
    ''' <summary>
    ''' Field 58 is (1, 27) because 57 \ 30 = 1 and 57 Mod 30 = 27. The hover handlers follow the
    ''' same one-to-one rule as the click handlers: exactly one handler per field and event, and the
    ''' arguments are derived from the field number alone.
    ''' </summary>
    Private Sub PictureBoxField58_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxField58.MouseEnter
        ' By the same formula, fields 59 and 60 would give (1, 28) and (1, 29), the last two cells
        ' of row 1.
        Call ShowUnitInfo(1, 27)
    End Sub

End Class
