Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField121 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField122 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField123 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField124 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField125 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField126 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField127 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField128 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField129 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField130 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField131 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField132 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField133 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField134 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField135 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField136 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField137 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField138 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField139 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField140 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField141 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField142 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField143 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField144 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField145 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField146 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField147 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField148 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField149 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField150 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField151 As System.Windows.Forms.PictureBox

End Class
