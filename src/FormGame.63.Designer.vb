Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1108 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1109 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1110 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1111 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1112 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1113 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1114 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1115 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1116 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1117 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1118 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1119 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1120 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1121 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1122 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1123 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1124 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1125 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1126 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1127 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1128 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1129 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1130 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1131 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1132 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1133 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1134 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1135 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1136 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1137 As System.Windows.Forms.PictureBox
End Class
