Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1198 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1199 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1200 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1201 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1202 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1203 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1204 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1205 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1206 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1207 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1208 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1209 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1210 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1211 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1212 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1213 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1214 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1215 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1216 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1217 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1218 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1219 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1220 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1221 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1222 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1223 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1224 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1225 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1226 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1227 As System.Windows.Forms.PictureBox
End Class
