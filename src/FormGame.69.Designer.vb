Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1318 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1319 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1320 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1321 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1322 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1323 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1324 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1325 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1326 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1327 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1328 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1329 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1330 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1331 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1332 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1333 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1334 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1335 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1336 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1337 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1338 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1339 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1340 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1341 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1342 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1343 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1344 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1345 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1346 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1347 As System.Windows.Forms.PictureBox
End Class
