Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField55 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField56 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField58 As System.Windows.Forms.PictureBox

End Class
