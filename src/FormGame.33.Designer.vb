Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField183 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField184 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField185 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField186 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField187 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField188 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField189 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField190 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField191 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField192 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField193 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField194 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField195 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField196 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField197 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField198 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField199 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField200 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField201 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField202 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField203 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField204 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField205 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField206 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField207 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField208 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField209 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField210 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField211 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField212 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField213 As System.Windows.Forms.PictureBox
End Class
