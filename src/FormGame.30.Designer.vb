Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField90 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField91 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField92 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField93 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField94 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField95 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField96 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField97 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField98 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField99 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField100 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField101 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField102 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField103 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField104 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField105 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField106 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField107 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField108 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField109 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField110 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField111 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField112 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField113 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField114 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField115 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField116 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField117 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField118 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField119 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField120 As System.Windows.Forms.PictureBox
End Class
