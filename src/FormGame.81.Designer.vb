Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1707 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1708 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1709 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1710 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1711 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1712 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1713 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1714 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1715 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1716 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1717 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1718 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1719 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1720 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1721 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1722 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1723 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1724 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1725 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1726 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1727 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1728 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1729 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1730 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1731 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1732 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1733 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1734 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1735 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1736 As System.Windows.Forms.PictureBox
End Class
