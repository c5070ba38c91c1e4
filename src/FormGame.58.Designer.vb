Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField956 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField957 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField958 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField959 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField960 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField961 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField962 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField963 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField964 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField965 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField966 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField967 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField968 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField969 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField970 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField971 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField972 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField973 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField974 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField975 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField976 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField977 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField978 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField979 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField980 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField981 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField982 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField983 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField984 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField985 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField986 As System.Windows.Forms.PictureBox

End Class
