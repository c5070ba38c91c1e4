Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1377 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1378 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1379 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1380 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1381 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1382 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1383 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1384 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1385 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1386 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1387 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1388 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1389 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1390 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1391 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1392 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1393 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1394 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1395 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1396 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1397 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1398 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1399 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1400 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1401 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1402 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1403 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1404 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1405 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1406 As System.Windows.Forms.PictureBox
End Class
