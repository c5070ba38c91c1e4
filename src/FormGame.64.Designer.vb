Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1168 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1169 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1170 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1171 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1172 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1173 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1174 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1175 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1176 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1177 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1178 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1179 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1180 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1181 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1182 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1183 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1184 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1185 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1186 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1187 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1188 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1189 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1190 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1191 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1192 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1193 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1194 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1195 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1196 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1197 As System.Windows.Forms.PictureBox
End Class
