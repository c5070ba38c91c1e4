Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField925 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField926 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField927 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField928 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField929 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField930 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField931 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField932 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField933 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField934 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField935 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField936 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField937 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField938 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField939 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField940 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField941 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField942 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField943 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField944 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField945 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField946 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField947 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField948 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField949 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField950 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField951 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField952 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField953 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField954 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField955 As System.Windows.Forms.PictureBox
End Class
