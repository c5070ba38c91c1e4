Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1557 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1558 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1559 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1560 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1561 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1562 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1563 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1564 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1565 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1566 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1567 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1568 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1569 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1570 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1571 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1572 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1573 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1574 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1575 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1576 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1577 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1578 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1579 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1580 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1581 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1582 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1583 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1584 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1585 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1586 As System.Windows.Forms.PictureBox
End Class
