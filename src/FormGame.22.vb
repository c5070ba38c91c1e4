' Calls script.ShowUnitInfo whenever the pointer enters one of the board picture boxes numbered
' 1586 through 1800. Each MouseEnter handler passes its own fixed pair, from (52, 25) up to (59,
' 29), and does nothing else. The handlers keep no state of their own and need no call order,
' since each one depends only on script and its two literal arguments. Separately, leaving picture
' box 218 hides FormBaseInfo directly. Partial lets these handlers be declared apart from
' FormGame's other members while still compiling into one Form class.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each MouseEnter handler here is bound to one picture box by its Handles clause and passes a
    ''' fixed pair to script.ShowUnitInfo. The handlers ignore sender and e, so the two numbers in
    ''' the body are the only link between the control and the square it reports.
    ''' </summary>
    Private Sub PictureBoxField1586_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1586.MouseEnter
        ' For field number N the pair is ((N - 1) \ 30, (N - 1) Mod 30), so the second argument
        ' runs 0 to 29 and the first steps by one every 30 fields. For this field, 1586 - 1 = 1585
        ' = 30 × 52 + 25, which gives (52, 25).
        script.ShowUnitInfo(52, 25)
    End Sub
    ''' <summary>
    ''' Handles only compiles against a control declared WithEvents on FormGame. If the picture box
    ''' is renamed and this clause is not updated, the build stops.
    ''' </summary>
    Private Sub PictureBoxField1587_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1587.MouseEnter
        ' MouseEnter is raised once each time the pointer crosses into the picture box, not on
        ' every move inside it. The information is requested again only when the pointer enters a
        ' square.
        script.ShowUnitInfo(52, 26)
    End Sub
    ''' <summary>
    ''' Both numbers are literals, so the reported pair is tied to the number in the control's name,
    ''' not to where the picture box sits on the form. Moving the control in the designer does not
    ''' change what it reports.
    ''' </summary>
    Private Sub PictureBoxField1588_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1588.MouseEnter
        ' 1588 - 1 = 1587 = 30 × 52 + 27.
        script.ShowUnitInfo(52, 27)
    End Sub
    ''' <summary>
    ''' Fields 1586 to 1590 are the only handlers here whose first argument is 52, so that run is
    ''' five fields long in this file.
    ''' </summary>
    Private Sub PictureBoxField1589_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1589.MouseEnter
        ' 1589 - 1 = 1588 = 30 × 52 + 28.
        script.ShowUnitInfo(52, 28)
    End Sub
    ''' <summary>
    ''' Field 1590 ends the run with first argument 52, so the next handler starts a new value of
    ''' the first argument.
    ''' </summary>
    Private Sub PictureBoxField1590_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1590.MouseEnter
        ' 1590 - 1 = 1589 = 30 × 52 + 29, the largest second argument this numbering allows.
        script.ShowUnitInfo(52, 29)
    End Sub
    ''' <summary>
    ''' Inserting or removing a field in this run shifts every later pair. Each body has to be
    ''' renumbered by the formula, not only the one that was touched.
    ''' </summary>
    Private Sub PictureBoxField1591_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1591.MouseEnter
        ' Field 1591 is where the second argument wraps: 1591 - 1 = 1590 = 30 × 53 + 0, so the
        ' first argument steps from 52 to 53.
        script.ShowUnitInfo(53, 0)
    End Sub
    ''' <summary>
    ''' Fields 1591 to 1620 all pass 53 as the first argument: thirty handlers, one for each
    ''' second-argument value from 0 to 29.
    ''' </summary>
    Private Sub PictureBoxField1592_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1592.MouseEnter
        ' 1592 - 1 = 1591 = 30 × 53 + 1.
        script.ShowUnitInfo(53, 1)
    End Sub
    Private Sub PictureBoxField1593_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1593.MouseEnter
        ' 1593 - 1 = 1592 = 30 × 53 + 2.
        script.ShowUnitInfo(53, 2)
    End Sub
    Private Sub PictureBoxField1594_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1594.MouseEnter
        ' 1594 - 1 = 1593 = 30 × 53 + 3.
        script.ShowUnitInfo(53, 3)
    End Sub
    Private Sub PictureBoxField1595_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1595.MouseEnter
        ' 1595 - 1 = 1594 = 30 × 53 + 4.
        script.ShowUnitInfo(53, 4)
    End Sub
    Private Sub PictureBoxField1596_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1596.MouseEnter
        ' 1596 - 1 = 1595 = 30 × 53 + 5.
        script.ShowUnitInfo(53, 5)
    End Sub
    Private Sub PictureBoxField1597_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1597.MouseEnter
        ' 1597 - 1 = 1596 = 30 × 53 + 6.
        script.ShowUnitInfo(53, 6)
    End Sub
    Private Sub PictureBoxField1598_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1598.MouseEnter
        ' 1598 - 1 = 1597 = 30 × 53 + 7.
        script.ShowUnitInfo(53, 7)
    End Sub
    Private Sub PictureBoxField1599_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1599.MouseEnter
        ' 1599 - 1 = 1598 = 30 × 53 + 8.
        script.ShowUnitInfo(53, 8)
    End Sub
    ''' <summary>
    ''' The handler runs synchronously on the form's UI thread, so the mouse message is not finished
    ''' until ShowUnitInfo returns. A slow call there holds up painting and further mouse events on
    ''' the whole form.
    ''' </summary>
    Private Sub PictureBoxField1600_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1600.MouseEnter
        ' 1600 - 1 = 1599 = 30 × 53 + 9.
        script.ShowUnitInfo(53, 9)
    End Sub
    Private Sub PictureBoxField1601_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1601.MouseEnter
        ' 1601 - 1 = 1600 = 30 × 53 + 10.
        script.ShowUnitInfo(53, 10)
    End Sub
    Private Sub PictureBoxField1602_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1602.MouseEnter
        ' 1602 - 1 = 1601 = 30 × 53 + 11.
        script.ShowUnitInfo(53, 11)
    End Sub
    Private Sub PictureBoxField1603_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1603.MouseEnter
        ' 1603 - 1 = 1602 = 30 × 53 + 12.
        script.ShowUnitInfo(53, 12)
    End Sub
    Private Sub PictureBoxField1604_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1604.MouseEnter
        ' 1604 - 1 = 1603 = 30 × 53 + 13.
        script.ShowUnitInfo(53, 13)
    End Sub
    Private Sub PictureBoxField1605_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1605.MouseEnter
        ' 1605 - 1 = 1604 = 30 × 53 + 14.
        script.ShowUnitInfo(53, 14)
    End Sub
    ''' <summary>
    ''' An exception thrown by ShowUnitInfo is not caught here. It leaves the handler and reaches
    ''' the Windows Forms message loop, where Application.ThreadException receives it if a handler
    ''' is attached.
    ''' </summary>
    Private Sub PictureBoxField1606_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1606.MouseEnter
        ' 1606 - 1 = 1605 = 30 × 53 + 15.
        script.ShowUnitInfo(53, 15)
    End Sub
    Private Sub PictureBoxField1607_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1607.MouseEnter
        ' 1607 - 1 = 1606 = 30 × 53 + 16.
        script.ShowUnitInfo(53, 16)
    End Sub
    Private Sub PictureBoxField1608_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1608.MouseEnter
        ' 1608 - 1 = 1607 = 30 × 53 + 17.
        script.ShowUnitInfo(53, 17)
    End Sub
    Private Sub PictureBoxField1609_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1609.MouseEnter
        ' 1609 - 1 = 1608 = 30 × 53 + 18.
        script.ShowUnitInfo(53, 18)
    End Sub
    Private Sub PictureBoxField1610_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1610.MouseEnter
        ' 1610 - 1 = 1609 = 30 × 53 + 19.
        script.ShowUnitInfo(53, 19)
    End Sub
    Private Sub PictureBoxField1611_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1611.MouseEnter
        ' 1611 - 1 = 1610 = 30 × 53 + 20.
        script.ShowUnitInfo(53, 20)
    End Sub
    Private Sub PictureBoxField1612_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1612.MouseEnter
        ' 1612 - 1 = 1611 = 30 × 53 + 21.
        script.ShowUnitInfo(53, 21)
    End Sub
    Private Sub PictureBoxField1613_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1613.MouseEnter
        ' 1613 - 1 = 1612 = 30 × 53 + 22.
        script.ShowUnitInfo(53, 22)
    End Sub
    Private Sub PictureBoxField1614_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1614.MouseEnter
        ' 1614 - 1 = 1613 = 30 × 53 + 23.
        script.ShowUnitInfo(53, 23)
    End Sub
    Private Sub PictureBoxField1615_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1615.MouseEnter
        ' 1615 - 1 = 1614 = 30 × 53 + 24.
        script.ShowUnitInfo(53, 24)
    End Sub
    Private Sub PictureBoxField1616_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1616.MouseEnter
        ' 1616 - 1 = 1615 = 30 × 53 + 25.
        script.ShowUnitInfo(53, 25)
    End Sub
    Private Sub PictureBoxField1617_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1617.MouseEnter
        ' 1617 - 1 = 1616 = 30 × 53 + 26.
        script.ShowUnitInfo(53, 26)
    End Sub
    Private Sub PictureBoxField1618_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1618.MouseEnter
        ' 1618 - 1 = 1617 = 30 × 53 + 27.
        script.ShowUnitInfo(53, 27)
    End Sub
    Private Sub PictureBoxField1619_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1619.MouseEnter
        ' 1619 - 1 = 1618 = 30 × 53 + 28.
        script.ShowUnitInfo(53, 28)
    End Sub
    Private Sub PictureBoxField1620_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1620.MouseEnter
        ' 1620 - 1 = 1619 = 30 × 53 + 29, the last pair before the first argument steps to 54.
        script.ShowUnitInfo(53, 29)
    End Sub
    ''' <summary>
    ''' Fields 1621 to 1650 form the run whose first argument is 54.
    ''' </summary>
    Private Sub PictureBoxField1621_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1621.MouseEnter
        ' 1621 - 1 = 1620 = 30 × 54, so the second argument restarts at 0 and the first becomes
        ' 54.
        script.ShowUnitInfo(54, 0)
    End Sub
    ''' <summary>
    ''' Here sender would be PictureBoxField1622 itself, but it is not read. The pair has to be kept
    ''' in step with the name by hand.
    ''' </summary>
    Private Sub PictureBoxField1622_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1622.MouseEnter
        ' 1622 - 1 = 1621 = 30 × 54 + 1.
        script.ShowUnitInfo(54, 1)
    End Sub
    Private Sub PictureBoxField1623_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1623.MouseEnter
        ' 1623 - 1 = 1622 = 30 × 54 + 2.
        script.ShowUnitInfo(54, 2)
    End Sub
    Private Sub PictureBoxField1624_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1624.MouseEnter
        ' 1624 - 1 = 1623 = 30 × 54 + 3.
        script.ShowUnitInfo(54, 3)
    End Sub
    Private Sub PictureBoxField1625_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1625.MouseEnter
        ' 1625 - 1 = 1624 = 30 × 54 + 4.
        script.ShowUnitInfo(54, 4)
    End Sub
    Private Sub PictureBoxField1626_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1626.MouseEnter
        ' 1626 - 1 = 1625 = 30 × 54 + 5.
        script.ShowUnitInfo(54, 5)
    End Sub
    Private Sub PictureBoxField1627_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1627.MouseEnter
        ' 1627 - 1 = 1626 = 30 × 54 + 6.
        script.ShowUnitInfo(54, 6)
    End Sub
    Private Sub PictureBoxField1628_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1628.MouseEnter
        ' 1628 - 1 = 1627 = 30 × 54 + 7.
        script.ShowUnitInfo(54, 7)
    End Sub
    Private Sub PictureBoxField1629_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1629.MouseEnter
        ' 1629 - 1 = 1628 = 30 × 54 + 8.
        script.ShowUnitInfo(54, 8)
    End Sub
    Private Sub PictureBoxField1630_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1630.MouseEnter
        ' 1630 - 1 = 1629 = 30 × 54 + 9.
        script.ShowUnitInfo(54, 9)
    End Sub
    Private Sub PictureBoxField1631_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1631.MouseEnter
        ' 1631 - 1 = 1630 = 30 × 54 + 10.
        script.ShowUnitInfo(54, 10)
    End Sub
    Private Sub PictureBoxField1632_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1632.MouseEnter
        ' 1632 - 1 = 1631 = 30 × 54 + 11.
        script.ShowUnitInfo(54, 11)
    End Sub
    Private Sub PictureBoxField1633_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1633.MouseEnter
        ' 1633 - 1 = 1632 = 30 × 54 + 12.
        script.ShowUnitInfo(54, 12)
    End Sub
    Private Sub PictureBoxField1634_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1634.MouseEnter
        ' 1634 - 1 = 1633 = 30 × 54 + 13.
        script.ShowUnitInfo(54, 13)
    End Sub
    Private Sub PictureBoxField1635_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1635.MouseEnter
        ' 1635 - 1 = 1634 = 30 × 54 + 14.
        script.ShowUnitInfo(54, 14)
    End Sub
    Private Sub PictureBoxField1636_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1636.MouseEnter
        ' 1636 - 1 = 1635 = 30 × 54 + 15.
        script.ShowUnitInfo(54, 15)
    End Sub
    Private Sub PictureBoxField1637_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1637.MouseEnter
        ' 1637 - 1 = 1636 = 30 × 54 + 16.
        script.ShowUnitInfo(54, 16)
    End Sub
    Private Sub PictureBoxField1638_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1638.MouseEnter
        ' 1638 - 1 = 1637 = 30 × 54 + 17.
        script.ShowUnitInfo(54, 17)
    End Sub
    Private Sub PictureBoxField1639_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1639.MouseEnter
        ' 1639 - 1 = 1638 = 30 × 54 + 18.
        script.ShowUnitInfo(54, 18)
    End Sub
    Private Sub PictureBoxField1640_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1640.MouseEnter
        ' 1640 - 1 = 1639 = 30 × 54 + 19.
        script.ShowUnitInfo(54, 19)
    End Sub
    Private Sub PictureBoxField1641_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1641.MouseEnter
        ' 1641 - 1 = 1640 = 30 × 54 + 20.
        script.ShowUnitInfo(54, 20)
    End Sub
    Private Sub PictureBoxField1642_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1642.MouseEnter
        ' 1642 - 1 = 1641 = 30 × 54 + 21.
        script.ShowUnitInfo(54, 21)
    End Sub
    Private Sub PictureBoxField1643_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1643.MouseEnter
        ' 1643 - 1 = 1642 = 30 × 54 + 22.
        script.ShowUnitInfo(54, 22)
    End Sub
    Private Sub PictureBoxField1644_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1644.MouseEnter
        ' 1644 - 1 = 1643 = 30 × 54 + 23.
        script.ShowUnitInfo(54, 23)
    End Sub
    Private Sub PictureBoxField1645_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1645.MouseEnter
        ' 1645 - 1 = 1644 = 30 × 54 + 24.
        script.ShowUnitInfo(54, 24)
    End Sub
    Private Sub PictureBoxField1646_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1646.MouseEnter
        ' 1646 - 1 = 1645 = 30 × 54 + 25.
        script.ShowUnitInfo(54, 25)
    End Sub
    Private Sub PictureBoxField1647_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1647.MouseEnter
        ' 1647 - 1 = 1646 = 30 × 54 + 26.
        script.ShowUnitInfo(54, 26)
    End Sub
    Private Sub PictureBoxField1648_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1648.MouseEnter
        ' 1648 - 1 = 1647 = 30 × 54 + 27.
        script.ShowUnitInfo(54, 27)
    End Sub
    Private Sub PictureBoxField1649_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1649.MouseEnter
        ' 1649 - 1 = 1648 = 30 × 54 + 28.
        script.ShowUnitInfo(54, 28)
    End Sub
    Private Sub PictureBoxField1650_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1650.MouseEnter
        ' 1650 - 1 = 1649 = 30 × 54 + 29.
        script.ShowUnitInfo(54, 29)
    End Sub
    ''' <summary>
    ''' Fields 1651 to 1680 form the run whose first argument is 55.
    ''' </summary>
    Private Sub PictureBoxField1651_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1651.MouseEnter
        ' 1651 - 1 = 1650 = 30 × 55, so the pair wraps to (55, 0).
        script.ShowUnitInfo(55, 0)
    End Sub
    Private Sub PictureBoxField1652_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1652.MouseEnter
        ' 1652 - 1 = 1651 = 30 × 55 + 1.
        script.ShowUnitInfo(55, 1)
    End Sub
    Private Sub PictureBoxField1653_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1653.MouseEnter
        ' 1653 - 1 = 1652 = 30 × 55 + 2.
        script.ShowUnitInfo(55, 2)
    End Sub
    Private Sub PictureBoxField1654_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1654.MouseEnter
        ' 1654 - 1 = 1653 = 30 × 55 + 3.
        script.ShowUnitInfo(55, 3)
    End Sub
    Private Sub PictureBoxField1655_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1655.MouseEnter
        ' 1655 - 1 = 1654 = 30 × 55 + 4.
        script.ShowUnitInfo(55, 4)
    End Sub
    Private Sub PictureBoxField1656_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1656.MouseEnter
        ' 1656 - 1 = 1655 = 30 × 55 + 5.
        script.ShowUnitInfo(55, 5)
    End Sub
    Private Sub PictureBoxField1657_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1657.MouseEnter
        ' 1657 - 1 = 1656 = 30 × 55 + 6.
        script.ShowUnitInfo(55, 6)
    End Sub
    Private Sub PictureBoxField1658_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1658.MouseEnter
        ' 1658 - 1 = 1657 = 30 × 55 + 7.
        script.ShowUnitInfo(55, 7)
    End Sub
    Private Sub PictureBoxField1659_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1659.MouseEnter
        ' 1659 - 1 = 1658 = 30 × 55 + 8.
        script.ShowUnitInfo(55, 8)
    End Sub
    Private Sub PictureBoxField1660_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1660.MouseEnter
        ' 1660 - 1 = 1659 = 30 × 55 + 9.
        script.ShowUnitInfo(55, 9)
    End Sub
    Private Sub PictureBoxField1661_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1661.MouseEnter
        ' 1661 - 1 = 1660 = 30 × 55 + 10.
        script.ShowUnitInfo(55, 10)
    End Sub
    Private Sub PictureBoxField1662_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1662.MouseEnter
        ' 1662 - 1 = 1661 = 30 × 55 + 11.
        script.ShowUnitInfo(55, 11)
    End Sub
    Private Sub PictureBoxField1663_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1663.MouseEnter
        ' 1663 - 1 = 1662 = 30 × 55 + 12.
        script.ShowUnitInfo(55, 12)
    End Sub
    Private Sub PictureBoxField1664_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1664.MouseEnter
        ' 1664 - 1 = 1663 = 30 × 55 + 13.
        script.ShowUnitInfo(55, 13)
    End Sub
    Private Sub PictureBoxField1665_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1665.MouseEnter
        ' 1665 - 1 = 1664 = 30 × 55 + 14.
        script.ShowUnitInfo(55, 14)
    End Sub
    ''' <summary>
    ''' Handles attaches this method through the setter of the WithEvents field. Assigning a
    ''' different picture box to that field moves the binding to the new control and detaches it
    ''' from the old one.
    ''' </summary>
    Private Sub PictureBoxField1666_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1666.MouseEnter
        ' 1666 - 1 = 1665 = 30 × 55 + 15.
        script.ShowUnitInfo(55, 15)
    End Sub
    Private Sub PictureBoxField1667_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1667.MouseEnter
        ' 1667 - 1 = 1666 = 30 × 55 + 16.
        script.ShowUnitInfo(55, 16)
    End Sub
    Private Sub PictureBoxField1668_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1668.MouseEnter
        ' 1668 - 1 = 1667 = 30 × 55 + 17.
        script.ShowUnitInfo(55, 17)
    End Sub
    Private Sub PictureBoxField1669_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1669.MouseEnter
        ' 1669 - 1 = 1668 = 30 × 55 + 18.
        script.ShowUnitInfo(55, 18)
    End Sub
    Private Sub PictureBoxField1670_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1670.MouseEnter
        ' 1670 - 1 = 1669 = 30 × 55 + 19.
        script.ShowUnitInfo(55, 19)
    End Sub
    Private Sub PictureBoxField1671_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1671.MouseEnter
        ' 1671 - 1 = 1670 = 30 × 55 + 20.
        script.ShowUnitInfo(55, 20)
    End Sub
    Private Sub PictureBoxField1672_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1672.MouseEnter
        ' 1672 - 1 = 1671 = 30 × 55 + 21.
        script.ShowUnitInfo(55, 21)
    End Sub
    Private Sub PictureBoxField1673_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1673.MouseEnter
        ' 1673 - 1 = 1672 = 30 × 55 + 22.
        script.ShowUnitInfo(55, 22)
    End Sub
    Private Sub PictureBoxField1674_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1674.MouseEnter
        ' 1674 - 1 = 1673 = 30 × 55 + 23.
        script.ShowUnitInfo(55, 23)
    End Sub
    Private Sub PictureBoxField1675_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1675.MouseEnter
        ' 1675 - 1 = 1674 = 30 × 55 + 24.
        script.ShowUnitInfo(55, 24)
    End Sub
    Private Sub PictureBoxField1676_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1676.MouseEnter
        ' 1676 - 1 = 1675 = 30 × 55 + 25.
        script.ShowUnitInfo(55, 25)
    End Sub
    Private Sub PictureBoxField1677_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1677.MouseEnter
        ' 1677 - 1 = 1676 = 30 × 55 + 26.
        script.ShowUnitInfo(55, 26)
    End Sub
    Private Sub PictureBoxField1678_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1678.MouseEnter
        ' 1678 - 1 = 1677 = 30 × 55 + 27.
        script.ShowUnitInfo(55, 27)
    End Sub
    Private Sub PictureBoxField1679_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1679.MouseEnter
        ' 1679 - 1 = 1678 = 30 × 55 + 28.
        script.ShowUnitInfo(55, 28)
    End Sub
    Private Sub PictureBoxField1680_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1680.MouseEnter
        ' 1680 - 1 = 1679 = 30 × 55 + 29, the last pair before the first argument steps to 56.
        script.ShowUnitInfo(55, 29)
    End Sub
    ''' <summary>
    ''' Fields 1681 to 1710 form the run whose first argument is 56.
    ''' </summary>
    Private Sub PictureBoxField1681_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1681.MouseEnter
        ' 1681 - 1 = 1680 = 30 × 56, so the pair wraps to (56, 0).
        script.ShowUnitInfo(56, 0)
    End Sub
    Private Sub PictureBoxField1682_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1682.MouseEnter
        ' 1682 - 1 = 1681 = 30 × 56 + 1.
        script.ShowUnitInfo(56, 1)
    End Sub
    Private Sub PictureBoxField1683_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1683.MouseEnter
        ' 1683 - 1 = 1682 = 30 × 56 + 2.
        script.ShowUnitInfo(56, 2)
    End Sub
    Private Sub PictureBoxField1684_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1684.MouseEnter
        ' 1684 - 1 = 1683 = 30 × 56 + 3.
        script.ShowUnitInfo(56, 3)
    End Sub
    Private Sub PictureBoxField1685_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1685.MouseEnter
        ' 1685 - 1 = 1684 = 30 × 56 + 4.
        script.ShowUnitInfo(56, 4)
    End Sub
    Private Sub PictureBoxField1686_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1686.MouseEnter
        ' 1686 - 1 = 1685 = 30 × 56 + 5.
        script.ShowUnitInfo(56, 5)
    End Sub
    Private Sub PictureBoxField1687_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1687.MouseEnter
        ' 1687 - 1 = 1686 = 30 × 56 + 6.
        script.ShowUnitInfo(56, 6)
    End Sub
    Private Sub PictureBoxField1688_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1688.MouseEnter
        ' 1688 - 1 = 1687 = 30 × 56 + 7.
        script.ShowUnitInfo(56, 7)
    End Sub
    Private Sub PictureBoxField1689_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1689.MouseEnter
        ' 1689 - 1 = 1688 = 30 × 56 + 8.
        script.ShowUnitInfo(56, 8)
    End Sub
    Private Sub PictureBoxField1690_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1690.MouseEnter
        ' 1690 - 1 = 1689 = 30 × 56 + 9.
        script.ShowUnitInfo(56, 9)
    End Sub
    Private Sub PictureBoxField1691_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1691.MouseEnter
        ' 1691 - 1 = 1690 = 30 × 56 + 10.
        script.ShowUnitInfo(56, 10)
    End Sub
    Private Sub PictureBoxField1692_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1692.MouseEnter
        ' 1692 - 1 = 1691 = 30 × 56 + 11.
        script.ShowUnitInfo(56, 11)
    End Sub
    Private Sub PictureBoxField1693_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1693.MouseEnter
        ' 1693 - 1 = 1692 = 30 × 56 + 12.
        script.ShowUnitInfo(56, 12)
    End Sub
    Private Sub PictureBoxField1694_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1694.MouseEnter
        ' 1694 - 1 = 1693 = 30 × 56 + 13.
        script.ShowUnitInfo(56, 13)
    End Sub
    Private Sub PictureBoxField1695_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1695.MouseEnter
        ' 1695 - 1 = 1694 = 30 × 56 + 14.
        script.ShowUnitInfo(56, 14)
    End Sub
    ''' <summary>
    ''' Because the handlers are Private, only code inside FormGame can call them directly. Such a
    ''' call could pass Nothing for both sender and e and still report the same pair, since neither
    ''' is read.
    ''' </summary>
    Private Sub PictureBoxField1696_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1696.MouseEnter
        ' 1696 - 1 = 1695 = 30 × 56 + 15.
        script.ShowUnitInfo(56, 15)
    End Sub
    Private Sub PictureBoxField1697_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1697.MouseEnter
        ' 1697 - 1 = 1696 = 30 × 56 + 16.
        script.ShowUnitInfo(56, 16)
    End Sub
    Private Sub PictureBoxField1698_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1698.MouseEnter
        ' 1698 - 1 = 1697 = 30 × 56 + 17.
        script.ShowUnitInfo(56, 17)
    End Sub
    Private Sub PictureBoxField1699_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1699.MouseEnter
        ' 1699 - 1 = 1698 = 30 × 56 + 18.
        script.ShowUnitInfo(56, 18)
    End Sub
    Private Sub PictureBoxField1700_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1700.MouseEnter
        ' 1700 - 1 = 1699 = 30 × 56 + 19.
        script.ShowUnitInfo(56, 19)
    End Sub
    Private Sub PictureBoxField1701_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1701.MouseEnter
        ' 1701 - 1 = 1700 = 30 × 56 + 20.
        script.ShowUnitInfo(56, 20)
    End Sub
    Private Sub PictureBoxField1702_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1702.MouseEnter
        ' 1702 - 1 = 1701 = 30 × 56 + 21.
        script.ShowUnitInfo(56, 21)
    End Sub
    Private Sub PictureBoxField1703_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1703.MouseEnter
        ' 1703 - 1 = 1702 = 30 × 56 + 22.
        script.ShowUnitInfo(56, 22)
    End Sub
    Private Sub PictureBoxField1704_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1704.MouseEnter
        ' 1704 - 1 = 1703 = 30 × 56 + 23.
        script.ShowUnitInfo(56, 23)
    End Sub
    Private Sub PictureBoxField1705_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1705.MouseEnter
        ' 1705 - 1 = 1704 = 30 × 56 + 24.
        script.ShowUnitInfo(56, 24)
    End Sub
    Private Sub PictureBoxField1706_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1706.MouseEnter
        ' 1706 - 1 = 1705 = 30 × 56 + 25.
        script.ShowUnitInfo(56, 25)
    End Sub
    Private Sub PictureBoxField1707_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1707.MouseEnter
        ' 1707 - 1 = 1706 = 30 × 56 + 26.
        script.ShowUnitInfo(56, 26)
    End Sub
    Private Sub PictureBoxField1708_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1708.MouseEnter
        ' 1708 - 1 = 1707 = 30 × 56 + 27.
        script.ShowUnitInfo(56, 27)
    End Sub
    Private Sub PictureBoxField1709_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1709.MouseEnter
        ' 1709 - 1 = 1708 = 30 × 56 + 28.
        script.ShowUnitInfo(56, 28)
    End Sub
    Private Sub PictureBoxField1710_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1710.MouseEnter
        ' 1710 - 1 = 1709 = 30 × 56 + 29, the last pair before the first argument steps to 57.
        script.ShowUnitInfo(56, 29)
    End Sub
    ''' <summary>
    ''' Fields 1711 to 1740 form the run whose first argument is 57.
    ''' </summary>
    Private Sub PictureBoxField1711_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1711.MouseEnter
        ' 1711 - 1 = 1710 = 30 × 57, so the pair wraps to (57, 0).
        script.ShowUnitInfo(57, 0)
    End Sub
    Private Sub PictureBoxField1712_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1712.MouseEnter
        ' 1712 - 1 = 1711 = 30 × 57 + 1.
        script.ShowUnitInfo(57, 1)
    End Sub
    Private Sub PictureBoxField1713_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1713.MouseEnter
        ' 1713 - 1 = 1712 = 30 × 57 + 2.
        script.ShowUnitInfo(57, 2)
    End Sub
    Private Sub PictureBoxField1714_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1714.MouseEnter
        ' 1714 - 1 = 1713 = 30 × 57 + 3.
        script.ShowUnitInfo(57, 3)
    End Sub
    Private Sub PictureBoxField1715_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1715.MouseEnter
        ' 1715 - 1 = 1714 = 30 × 57 + 4.
        script.ShowUnitInfo(57, 4)
    End Sub
    Private Sub PictureBoxField1716_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1716.MouseEnter
        ' 1716 - 1 = 1715 = 30 × 57 + 5.
        script.ShowUnitInfo(57, 5)
    End Sub
    Private Sub PictureBoxField1717_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1717.MouseEnter
        ' 1717 - 1 = 1716 = 30 × 57 + 6.
        script.ShowUnitInfo(57, 6)
    End Sub
    Private Sub PictureBoxField1718_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1718.MouseEnter
        ' 1718 - 1 = 1717 = 30 × 57 + 7.
        script.ShowUnitInfo(57, 7)
    End Sub
    Private Sub PictureBoxField1719_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1719.MouseEnter
        ' 1719 - 1 = 1718 = 30 × 57 + 8.
        script.ShowUnitInfo(57, 8)
    End Sub
    Private Sub PictureBoxField1720_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1720.MouseEnter
        ' 1720 - 1 = 1719 = 30 × 57 + 9.
        script.ShowUnitInfo(57, 9)
    End Sub
    Private Sub PictureBoxField1721_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1721.MouseEnter
        ' 1721 - 1 = 1720 = 30 × 57 + 10.
        script.ShowUnitInfo(57, 10)
    End Sub
    Private Sub PictureBoxField1722_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1722.MouseEnter
        ' 1722 - 1 = 1721 = 30 × 57 + 11.
        script.ShowUnitInfo(57, 11)
    End Sub
    Private Sub PictureBoxField1723_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1723.MouseEnter
        ' 1723 - 1 = 1722 = 30 × 57 + 12.
        script.ShowUnitInfo(57, 12)
    End Sub
    Private Sub PictureBoxField1724_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1724.MouseEnter
        ' 1724 - 1 = 1723 = 30 × 57 + 13.
        script.ShowUnitInfo(57, 13)
    End Sub
    Private Sub PictureBoxField1725_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1725.MouseEnter
        ' 1725 - 1 = 1724 = 30 × 57 + 14.
        script.ShowUnitInfo(57, 14)
    End Sub
    ''' <summary>
    ''' When the pointer moves from one picture box straight into a neighbouring one, the neighbour
    ''' raises its own MouseEnter. ShowUnitInfo is then called again, this time with the neighbour's
    ''' pair.
    ''' </summary>
    Private Sub PictureBoxField1726_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1726.MouseEnter
        ' 1726 - 1 = 1725 = 30 × 57 + 15.
        script.ShowUnitInfo(57, 15)
    End Sub
    Private Sub PictureBoxField1727_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1727.MouseEnter
        ' 1727 - 1 = 1726 = 30 × 57 + 16.
        script.ShowUnitInfo(57, 16)
    End Sub
    Private Sub PictureBoxField1728_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1728.MouseEnter
        ' 1728 - 1 = 1727 = 30 × 57 + 17.
        script.ShowUnitInfo(57, 17)
    End Sub
    Private Sub PictureBoxField1729_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1729.MouseEnter
        ' 1729 - 1 = 1728 = 30 × 57 + 18.
        script.ShowUnitInfo(57, 18)
    End Sub
    Private Sub PictureBoxField1730_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1730.MouseEnter
        ' 1730 - 1 = 1729 = 30 × 57 + 19.
        script.ShowUnitInfo(57, 19)
    End Sub
    Private Sub PictureBoxField1731_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1731.MouseEnter
        ' 1731 - 1 = 1730 = 30 × 57 + 20.
        script.ShowUnitInfo(57, 20)
    End Sub
    Private Sub PictureBoxField1732_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1732.MouseEnter
        ' 1732 - 1 = 1731 = 30 × 57 + 21.
        script.ShowUnitInfo(57, 21)
    End Sub
    Private Sub PictureBoxField1733_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1733.MouseEnter
        ' 1733 - 1 = 1732 = 30 × 57 + 22.
        script.ShowUnitInfo(57, 22)
    End Sub
    Private Sub PictureBoxField1734_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1734.MouseEnter
        ' 1734 - 1 = 1733 = 30 × 57 + 23.
        script.ShowUnitInfo(57, 23)
    End Sub
    Private Sub PictureBoxField1735_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1735.MouseEnter
        ' 1735 - 1 = 1734 = 30 × 57 + 24.
        script.ShowUnitInfo(57, 24)
    End Sub
    Private Sub PictureBoxField1736_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1736.MouseEnter
        ' 1736 - 1 = 1735 = 30 × 57 + 25.
        script.ShowUnitInfo(57, 25)
    End Sub
    Private Sub PictureBoxField1737_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1737.MouseEnter
        ' 1737 - 1 = 1736 = 30 × 57 + 26.
        script.ShowUnitInfo(57, 26)
    End Sub
    Private Sub PictureBoxField1738_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1738.MouseEnter
        ' 1738 - 1 = 1737 = 30 × 57 + 27.
        script.ShowUnitInfo(57, 27)
    End Sub
    Private Sub PictureBoxField1739_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1739.MouseEnter
        ' 1739 - 1 = 1738 = 30 × 57 + 28.
        script.ShowUnitInfo(57, 28)
    End Sub
    Private Sub PictureBoxField1740_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1740.MouseEnter
        ' 1740 - 1 = 1739 = 30 × 57 + 29, the last pair before the first argument steps to 58.
        script.ShowUnitInfo(57, 29)
    End Sub
    ''' <summary>
    ''' Fields 1741 to 1770 form the run whose first argument is 58.
    ''' </summary>
    Private Sub PictureBoxField1741_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1741.MouseEnter
        ' 1741 - 1 = 1740 = 30 × 58, so the pair wraps to (58, 0).
        script.ShowUnitInfo(58, 0)
    End Sub
    Private Sub PictureBoxField1742_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1742.MouseEnter
        ' 1742 - 1 = 1741 = 30 × 58 + 1.
        script.ShowUnitInfo(58, 1)
    End Sub
    Private Sub PictureBoxField1743_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1743.MouseEnter
        ' 1743 - 1 = 1742 = 30 × 58 + 2.
        script.ShowUnitInfo(58, 2)
    End Sub
    Private Sub PictureBoxField1744_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1744.MouseEnter
        ' 1744 - 1 = 1743 = 30 × 58 + 3.
        script.ShowUnitInfo(58, 3)
    End Sub
    Private Sub PictureBoxField1745_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1745.MouseEnter
        ' 1745 - 1 = 1744 = 30 × 58 + 4.
        script.ShowUnitInfo(58, 4)
    End Sub
    Private Sub PictureBoxField1746_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1746.MouseEnter
        ' 1746 - 1 = 1745 = 30 × 58 + 5.
        script.ShowUnitInfo(58, 5)
    End Sub
    Private Sub PictureBoxField1747_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1747.MouseEnter
        ' 1747 - 1 = 1746 = 30 × 58 + 6.
        script.ShowUnitInfo(58, 6)
    End Sub
    Private Sub PictureBoxField1748_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1748.MouseEnter
        ' 1748 - 1 = 1747 = 30 × 58 + 7.
        script.ShowUnitInfo(58, 7)
    End Sub
    Private Sub PictureBoxField1749_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1749.MouseEnter
        ' 1749 - 1 = 1748 = 30 × 58 + 8.
        script.ShowUnitInfo(58, 8)
    End Sub
    Private Sub PictureBoxField1750_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1750.MouseEnter
        ' 1750 - 1 = 1749 = 30 × 58 + 9.
        script.ShowUnitInfo(58, 9)
    End Sub
    Private Sub PictureBoxField1751_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1751.MouseEnter
        ' 1751 - 1 = 1750 = 30 × 58 + 10.
        script.ShowUnitInfo(58, 10)
    End Sub
    Private Sub PictureBoxField1752_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1752.MouseEnter
        ' 1752 - 1 = 1751 = 30 × 58 + 11.
        script.ShowUnitInfo(58, 11)
    End Sub
    Private Sub PictureBoxField1753_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1753.MouseEnter
        ' 1753 - 1 = 1752 = 30 × 58 + 12.
        script.ShowUnitInfo(58, 12)
    End Sub
    Private Sub PictureBoxField1754_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1754.MouseEnter
        ' 1754 - 1 = 1753 = 30 × 58 + 13.
        script.ShowUnitInfo(58, 13)
    End Sub
    Private Sub PictureBoxField1755_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1755.MouseEnter
        ' 1755 - 1 = 1754 = 30 × 58 + 14.
        script.ShowUnitInfo(58, 14)
    End Sub
    ''' <summary>
    ''' No two handlers in this file pass the same pair, because distinct field numbers give
    ''' distinct quotient and remainder pairs when divided by 30.
    ''' </summary>
    Private Sub PictureBoxField1756_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1756.MouseEnter
        ' 1756 - 1 = 1755 = 30 × 58 + 15.
        script.ShowUnitInfo(58, 15)
    End Sub
    Private Sub PictureBoxField1757_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1757.MouseEnter
        ' 1757 - 1 = 1756 = 30 × 58 + 16.
        script.ShowUnitInfo(58, 16)
    End Sub
    Private Sub PictureBoxField1758_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1758.MouseEnter
        ' 1758 - 1 = 1757 = 30 × 58 + 17.
        script.ShowUnitInfo(58, 17)
    End Sub
    Private Sub PictureBoxField1759_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1759.MouseEnter
        ' 1759 - 1 = 1758 = 30 × 58 + 18.
        script.ShowUnitInfo(58, 18)
    End Sub
    Private Sub PictureBoxField1760_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1760.MouseEnter
        ' 1760 - 1 = 1759 = 30 × 58 + 19.
        script.ShowUnitInfo(58, 19)
    End Sub
    Private Sub PictureBoxField1761_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1761.MouseEnter
        ' 1761 - 1 = 1760 = 30 × 58 + 20.
        script.ShowUnitInfo(58, 20)
    End Sub
    Private Sub PictureBoxField1762_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1762.MouseEnter
        ' 1762 - 1 = 1761 = 30 × 58 + 21.
        script.ShowUnitInfo(58, 21)
    End Sub
    Private Sub PictureBoxField1763_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1763.MouseEnter
        ' 1763 - 1 = 1762 = 30 × 58 + 22.
        script.ShowUnitInfo(58, 22)
    End Sub
    Private Sub PictureBoxField1764_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1764.MouseEnter
        ' 1764 - 1 = 1763 = 30 × 58 + 23.
        script.ShowUnitInfo(58, 23)
    End Sub
    Private Sub PictureBoxField1765_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1765.MouseEnter
        ' 1765 - 1 = 1764 = 30 × 58 + 24.
        script.ShowUnitInfo(58, 24)
    End Sub
    Private Sub PictureBoxField1766_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1766.MouseEnter
        ' 1766 - 1 = 1765 = 30 × 58 + 25.
        script.ShowUnitInfo(58, 25)
    End Sub
    Private Sub PictureBoxField1767_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1767.MouseEnter
        ' 1767 - 1 = 1766 = 30 × 58 + 26.
        script.ShowUnitInfo(58, 26)
    End Sub
    Private Sub PictureBoxField1768_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1768.MouseEnter
        ' 1768 - 1 = 1767 = 30 × 58 + 27.
        script.ShowUnitInfo(58, 27)
    End Sub
    Private Sub PictureBoxField1769_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1769.MouseEnter
        ' 1769 - 1 = 1768 = 30 × 58 + 28.
        script.ShowUnitInfo(58, 28)
    End Sub
    Private Sub PictureBoxField1770_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1770.MouseEnter
        ' 1770 - 1 = 1769 = 30 × 58 + 29, the last pair before the first argument steps to 59.
        script.ShowUnitInfo(58, 29)
    End Sub
    ''' <summary>
    ''' Fields 1771 to 1800 form the run whose first argument is 59, and field 1800 closes it at
    ''' second argument 29.
    ''' </summary>
    Private Sub PictureBoxField1771_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1771.MouseEnter
        ' 1771 - 1 = 1770 = 30 × 59, so the pair wraps to (59, 0).
        script.ShowUnitInfo(59, 0)
    End Sub
    Private Sub PictureBoxField1772_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1772.MouseEnter
        ' 1772 - 1 = 1771 = 30 × 59 + 1.
        script.ShowUnitInfo(59, 1)
    End Sub
    Private Sub PictureBoxField1773_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1773.MouseEnter
        ' 1773 - 1 = 1772 = 30 × 59 + 2.
        script.ShowUnitInfo(59, 2)
    End Sub
    Private Sub PictureBoxField1774_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1774.MouseEnter
        ' 1774 - 1 = 1773 = 30 × 59 + 3.
        script.ShowUnitInfo(59, 3)
    End Sub
    Private Sub PictureBoxField1775_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1775.MouseEnter
        ' 1775 - 1 = 1774 = 30 × 59 + 4.
        script.ShowUnitInfo(59, 4)
    End Sub
    Private Sub PictureBoxField1776_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1776.MouseEnter
        ' 1776 - 1 = 1775 = 30 × 59 + 5.
        script.ShowUnitInfo(59, 5)
    End Sub
    Private Sub PictureBoxField1777_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1777.MouseEnter
        ' 1777 - 1 = 1776 = 30 × 59 + 6.
        script.ShowUnitInfo(59, 6)
    End Sub
    Private Sub PictureBoxField1778_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1778.MouseEnter
        ' 1778 - 1 = 1777 = 30 × 59 + 7.
        script.ShowUnitInfo(59, 7)
    End Sub
    Private Sub PictureBoxField1779_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1779.MouseEnter
        ' 1779 - 1 = 1778 = 30 × 59 + 8.
        script.ShowUnitInfo(59, 8)
    End Sub
    Private Sub PictureBoxField1780_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1780.MouseEnter
        ' 1780 - 1 = 1779 = 30 × 59 + 9.
        script.ShowUnitInfo(59, 9)
    End Sub
    Private Sub PictureBoxField1781_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1781.MouseEnter
        ' 1781 - 1 = 1780 = 30 × 59 + 10.
        script.ShowUnitInfo(59, 10)
    End Sub
    Private Sub PictureBoxField1782_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1782.MouseEnter
        ' 1782 - 1 = 1781 = 30 × 59 + 11.
        script.ShowUnitInfo(59, 11)
    End Sub
    Private Sub PictureBoxField1783_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1783.MouseEnter
        ' 1783 - 1 = 1782 = 30 × 59 + 12.
        script.ShowUnitInfo(59, 12)
    End Sub
    Private Sub PictureBoxField1784_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1784.MouseEnter
        ' 1784 - 1 = 1783 = 30 × 59 + 13.
        script.ShowUnitInfo(59, 13)
    End Sub
    Private Sub PictureBoxField1785_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1785.MouseEnter
        ' 1785 - 1 = 1784 = 30 × 59 + 14.
        script.ShowUnitInfo(59, 14)
    End Sub
    ''' <summary>
    ''' Across fields 1586 to 1800 in this file, the first argument stays within 52 to 59 and the
    ''' second within 0 to 29.
    ''' </summary>
    Private Sub PictureBoxField1786_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1786.MouseEnter
        ' 1786 - 1 = 1785 = 30 × 59 + 15.
        script.ShowUnitInfo(59, 15)
    End Sub
    Private Sub PictureBoxField1787_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1787.MouseEnter
        ' 1787 - 1 = 1786 = 30 × 59 + 16.
        script.ShowUnitInfo(59, 16)
    End Sub
    Private Sub PictureBoxField1788_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1788.MouseEnter
        ' 1788 - 1 = 1787 = 30 × 59 + 17.
        script.ShowUnitInfo(59, 17)
    End Sub
    Private Sub PictureBoxField1789_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1789.MouseEnter
        ' 1789 - 1 = 1788 = 30 × 59 + 18.
        script.ShowUnitInfo(59, 18)
    End Sub
    Private Sub PictureBoxField1790_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1790.MouseEnter
        ' 1790 - 1 = 1789 = 30 × 59 + 19.
        script.ShowUnitInfo(59, 19)
    End Sub
    Private Sub PictureBoxField1791_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1791.MouseEnter
        ' 1791 - 1 = 1790 = 30 × 59 + 20.
        script.ShowUnitInfo(59, 20)
    End Sub
    Private Sub PictureBoxField1792_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1792.MouseEnter
        ' 1792 - 1 = 1791 = 30 × 59 + 21.
        script.ShowUnitInfo(59, 21)
    End Sub
    Private Sub PictureBoxField1793_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1793.MouseEnter
        ' 1793 - 1 = 1792 = 30 × 59 + 22.
        script.ShowUnitInfo(59, 22)
    End Sub
    Private Sub PictureBoxField1794_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1794.MouseEnter
        ' 1794 - 1 = 1793 = 30 × 59 + 23.
        script.ShowUnitInfo(59, 23)
    End Sub
    Private Sub PictureBoxField1795_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1795.MouseEnter
        ' 1795 - 1 = 1794 = 30 × 59 + 24.
        script.ShowUnitInfo(59, 24)
    End Sub
    Private Sub PictureBoxField1796_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1796.MouseEnter
        ' 1796 - 1 = 1795 = 30 × 59 + 25.
        script.ShowUnitInfo(59, 25)
    End Sub
    Private Sub PictureBoxField1797_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1797.MouseEnter
        ' 1797 - 1 = 1796 = 30 × 59 + 26.
        script.ShowUnitInfo(59, 26)
    End Sub
    Private Sub PictureBoxField1798_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1798.MouseEnter
        ' 1798 - 1 = 1797 = 30 × 59 + 27.
        script.ShowUnitInfo(59, 27)
    End Sub
    ''' <summary>
    ''' Field 1799 is next to last in this file. Only field 1800, with pair (59, 29), follows it in
    ''' the run for first argument 59.
    ''' </summary>
    Private Sub PictureBoxField1799_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1799.MouseEnter
        ' 1799 - 1 = 1798 = 30 × 59 + 28.
        script.ShowUnitInfo(59, 28)
    End Sub
    ''' <summary>
    ''' 1800 is the highest field number handled in this file. Its pair still keeps the second
    ''' argument inside 0 to 29.
    ''' </summary>
    Private Sub PictureBoxField1800_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField1800.MouseEnter
        ' 1800 - 1 = 1799 = 30 × 59 + 29.
        script.ShowUnitInfo(59, 29)
    End Sub
    ''' <summary>
    ''' This is the only MouseLeave handler in this file, and it is bound to field 218 alone, not to
    ''' fields 1586 to 1800. Under the same numbering field 218 would be (7, 7), since 217 = 30 × 7
    ''' + 7. It hides FormBaseInfo directly instead of going through script, so showing and hiding
    ''' the panel are handled in two different places.
    ''' </summary>
    Private Sub PictureBoxField218_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxField218.MouseLeave
        ' Hide only sets Visible to False; the form is not closed or disposed, so it stays in
        ' memory and can be made visible again later. Calling Hide on a form that is already
        ' hidden leaves it hidden and raises no error.
        FormBaseInfo.Hide()
    End Sub
End Class
