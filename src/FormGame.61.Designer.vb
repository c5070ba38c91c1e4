Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1048 As PictureBox
    Friend WithEvents PictureBoxField1049 As PictureBox
    Friend WithEvents PictureBoxField1050 As PictureBox
    Friend WithEvents PictureBoxField1051 As PictureBox
    Friend WithEvents PictureBoxField1052 As PictureBox
    Friend WithEvents PictureBoxField1053 As PictureBox
    Friend WithEvents PictureBoxField1054 As PictureBox
    Friend WithEvents PictureBoxField1055 As PictureBox
    Friend WithEvents PictureBoxField1056 As PictureBox
    Friend WithEvents PictureBoxField1057 As PictureBox
    Friend WithEvents PictureBoxField1058 As PictureBox
    Friend WithEvents PictureBoxField1059 As PictureBox
    Friend WithEvents PictureBoxField1060 As PictureBox
    Friend WithEvents PictureBoxField1061 As PictureBox
    Friend WithEvents PictureBoxField1062 As PictureBox
    Friend WithEvents PictureBoxField1063 As PictureBox
    Friend WithEvents PictureBoxField1064 As PictureBox
    Friend WithEvents PictureBoxField1065 As PictureBox
    Friend WithEvents PictureBoxField1066 As PictureBox
    Friend WithEvents PictureBoxField1067 As PictureBox
    Friend WithEvents PictureBoxField1068 As PictureBox
    Friend WithEvents PictureBoxField1069 As PictureBox
    Friend WithEvents PictureBoxField1070 As PictureBox
    Friend WithEvents PictureBoxField1071 As PictureBox
    Friend WithEvents PictureBoxField1072 As PictureBox
    Friend WithEvents PictureBoxField1073 As PictureBox
    Friend WithEvents PictureBoxField1074 As PictureBox
    Friend WithEvents PictureBoxField1075 As PictureBox
    Friend WithEvents PictureBoxField1076 As PictureBox
    Friend WithEvents PictureBoxField1077 As PictureBox
End Class
