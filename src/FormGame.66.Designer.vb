Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1228 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1229 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1230 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1231 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1232 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1233 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1234 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1235 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1236 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1237 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1238 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1239 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1240 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1241 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1242 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1243 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1244 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1245 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1246 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1247 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1248 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1249 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1250 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1251 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1252 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1253 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1254 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1255 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1256 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1257 As System.Windows.Forms.PictureBox
End Class
