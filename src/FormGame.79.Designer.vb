Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1647 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1648 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1649 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1650 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1651 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1652 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1653 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1654 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1655 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1656 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1657 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1658 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1659 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1660 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1661 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1662 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1663 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1664 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1665 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1666 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1667 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1668 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1669 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1670 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1671 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1672 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1673 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1674 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1675 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1676 As System.Windows.Forms.PictureBox
End Class
