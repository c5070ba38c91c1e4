Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField152 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField153 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField154 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField155 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField156 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField157 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField158 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField159 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField160 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField161 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField162 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField163 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField164 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField165 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField166 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField167 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField168 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField169 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField170 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField171 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField172 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField173 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField174 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField175 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField176 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField177 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField178 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField179 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField180 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField181 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField182 As System.Windows.Forms.PictureBox

End Class
