Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField431 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField432 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField433 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField434 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField435 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField436 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField437 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField438 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField439 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField440 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField441 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField442 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField443 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField444 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField445 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField446 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField447 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField448 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField449 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField450 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField451 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField452 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField453 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField454 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField455 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField456 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField457 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField458 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField459 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField460 As System.Windows.Forms.PictureBox
End Class
