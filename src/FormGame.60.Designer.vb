Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField1018 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1019 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1020 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1021 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1022 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1023 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1024 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1025 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1026 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1027 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1028 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1029 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1030 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1031 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1032 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1033 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1034 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1035 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1036 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1037 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1038 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1039 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1040 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1041 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1042 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1043 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1044 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1045 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1046 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1047 As System.Windows.Forms.PictureBox
End Class
