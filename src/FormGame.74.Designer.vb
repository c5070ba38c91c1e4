Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1497 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1498 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1499 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1500 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1501 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1502 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1503 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1504 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1505 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1506 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1507 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1508 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1509 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1510 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1511 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1512 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1513 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1514 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1515 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1516 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1517 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1518 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1519 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1520 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1521 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1522 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1523 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1524 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1525 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1526 As System.Windows.Forms.PictureBox
End Class
