Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1767 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1768 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1769 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1770 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1771 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1772 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1773 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1774 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1775 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1776 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1777 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1778 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1779 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1780 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1781 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1782 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1783 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1784 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1785 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1786 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1787 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1788 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1789 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1790 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1791 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1792 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1793 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1794 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1795 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1796 As System.Windows.Forms.PictureBox
End Class
