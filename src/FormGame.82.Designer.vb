Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1737 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1738 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1739 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1740 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1741 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1742 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1743 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1744 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1745 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1746 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1747 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1748 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1749 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1750 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1751 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1752 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1753 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1754 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1755 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1756 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1757 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1758 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1759 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1760 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1761 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1762 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1763 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1764 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1765 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1766 As System.Windows.Forms.PictureBox
End Class
