Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1587 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1588 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1589 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1590 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1591 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1592 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1593 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1594 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1595 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1596 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1597 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1598 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1599 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1600 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1601 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1602 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1603 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1604 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1605 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1606 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1607 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1608 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1609 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1610 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1611 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1612 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1613 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1614 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1615 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1616 As System.Windows.Forms.PictureBox
End Class
