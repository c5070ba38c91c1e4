Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1467 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1468 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1469 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1470 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1471 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1472 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1473 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1474 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1475 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1476 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1477 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1478 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1479 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1480 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1481 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1482 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1483 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1484 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1485 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1486 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1487 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1488 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1489 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1490 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1491 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1492 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1493 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1494 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1495 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1496 As System.Windows.Forms.PictureBox
End Class
