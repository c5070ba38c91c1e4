Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField276 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField277 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField278 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField279 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField280 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField281 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField282 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField283 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField284 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField285 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField286 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField287 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField288 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField289 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField290 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField291 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField292 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField293 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField294 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField295 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField296 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField297 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField298 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField299 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField300 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField301 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField302 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField303 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField304 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField305 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField306 As System.Windows.Forms.PictureBox
End Class
