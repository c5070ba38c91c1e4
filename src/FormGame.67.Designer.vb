Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1258 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1259 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1260 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1261 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1262 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1263 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1264 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1265 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1266 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1267 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1268 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1269 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1270 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1271 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1272 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1273 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1274 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1275 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1276 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1277 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1278 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1279 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1280 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1281 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1282 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1283 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1284 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1285 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1286 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1287 As System.Windows.Forms.PictureBox
End Class
