Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1617 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1618 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1619 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1620 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1621 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1622 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1623 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1624 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1625 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1626 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1627 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1628 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1629 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1630 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1631 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1632 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1633 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1634 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1635 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1636 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1637 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1638 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1639 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1640 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1641 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1642 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1643 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1644 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1645 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1646 As System.Windows.Forms.PictureBox

End Class
