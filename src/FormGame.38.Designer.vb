Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField338 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField339 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField340 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField341 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField342 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField343 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField344 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField345 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField346 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField347 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField348 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField349 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField350 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField351 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField352 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField353 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField354 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField355 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField356 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField357 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField358 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField359 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField360 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField361 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField362 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField363 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField364 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField365 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField366 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField367 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField368 As System.Windows.Forms.PictureBox
End Class
