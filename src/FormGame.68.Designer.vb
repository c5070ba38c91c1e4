Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1288 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1289 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1290 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1291 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1292 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1293 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1294 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1295 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1296 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1297 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1298 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1299 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1300 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1301 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1302 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1303 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1304 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1305 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1306 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1307 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1308 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1309 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1310 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1311 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1312 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1313 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1314 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1315 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1316 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1317 As System.Windows.Forms.PictureBox
End Class
