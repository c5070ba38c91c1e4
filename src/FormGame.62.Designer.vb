Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1078 As PictureBox
    Friend WithEvents PictureBoxField1079 As PictureBox
    Friend WithEvents PictureBoxField1080 As PictureBox
    Friend WithEvents PictureBoxField1081 As PictureBox
    Friend WithEvents PictureBoxField1082 As PictureBox
    Friend WithEvents PictureBoxField1083 As PictureBox
    Friend WithEvents PictureBoxField1084 As PictureBox
    Friend WithEvents PictureBoxField1085 As PictureBox
    Friend WithEvents PictureBoxField1086 As PictureBox
    Friend WithEvents PictureBoxField1087 As PictureBox
    Friend WithEvents PictureBoxField1088 As PictureBox
    Friend WithEvents PictureBoxField1089 As PictureBox
    Friend WithEvents PictureBoxField1090 As PictureBox
    Friend WithEvents PictureBoxField1091 As PictureBox
    Friend WithEvents PictureBoxField1092 As PictureBox
    Friend WithEvents PictureBoxField1093 As PictureBox
    Friend WithEvents PictureBoxField1094 As PictureBox
    Friend WithEvents PictureBoxField1095 As PictureBox
    Friend WithEvents PictureBoxField1096 As PictureBox
    Friend WithEvents PictureBoxField1097 As PictureBox
    Friend WithEvents PictureBoxField1098 As PictureBox
    Friend WithEvents PictureBoxField1099 As PictureBox
    Friend WithEvents PictureBoxField1100 As PictureBox
    Friend WithEvents PictureBoxField1101 As PictureBox
    Friend WithEvents PictureBoxField1102 As PictureBox
    Friend WithEvents PictureBoxField1103 As PictureBox
    Friend WithEvents PictureBoxField1104 As PictureBox
    Friend WithEvents PictureBoxField1105 As PictureBox
    Friend WithEvents PictureBoxField1106 As PictureBox
    Friend WithEvents PictureBoxField1107 As PictureBox
End Class
