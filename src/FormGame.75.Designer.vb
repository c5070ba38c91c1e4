Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1527 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1528 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1529 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1530 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1531 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1532 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1533 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1534 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1535 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1536 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1537 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1538 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1539 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1540 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1541 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1542 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1543 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1544 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1545 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1546 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1547 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1548 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1549 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1550 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1551 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1552 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1553 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1554 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1555 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1556 As System.Windows.Forms.PictureBox
End Class
