Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1348 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1349 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1350 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1351 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1352 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1353 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1354 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1355 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1356 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1357 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1358 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1359 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1360 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1361 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1362 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1363 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1364 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1365 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1366 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1367 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1368 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1369 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1370 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1371 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1372 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1373 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1374 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1375 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1376 As System.Windows.Forms.PictureBox
End Class
