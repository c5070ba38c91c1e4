Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1677 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1678 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1679 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1680 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1681 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1682 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1683 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1684 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1685 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1686 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1687 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1688 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1689 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1690 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1691 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1692 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1693 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1694 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1695 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1696 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1697 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1698 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1699 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1700 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1701 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1702 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1703 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1704 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1705 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1706 As System.Windows.Forms.PictureBox
End Class
