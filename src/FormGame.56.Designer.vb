Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField895 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField896 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField897 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField898 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField899 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField900 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField901 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField902 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField903 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField904 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField905 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField906 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField907 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField908 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField909 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField910 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField911 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField912 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField913 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField914 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField915 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField916 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField917 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField918 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField919 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField920 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField921 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField922 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField923 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField924 As System.Windows.Forms.PictureBox

End Class
