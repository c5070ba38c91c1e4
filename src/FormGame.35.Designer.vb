Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField245 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField246 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField247 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField248 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField249 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField250 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField251 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField252 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField253 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField254 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField255 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField256 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField257 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField258 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField259 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField260 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField261 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField262 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField263 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField264 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField265 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField266 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField267 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField268 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField269 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField270 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField271 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField272 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField273 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField274 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField275 As System.Windows.Forms.PictureBox
End Class
