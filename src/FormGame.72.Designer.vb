Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1407 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1408 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1409 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1410 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1411 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1412 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1413 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1414 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1415 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1416 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1417 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1418 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1419 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1420 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1421 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1422 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1423 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1424 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1425 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1426 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1427 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1428 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1429 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1430 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1431 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1432 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1433 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1434 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1435 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1436 As System.Windows.Forms.PictureBox
End Class
