Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField492 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField493 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField494 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField495 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField496 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField497 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField498 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField499 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField500 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField501 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField502 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField503 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField504 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField505 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField506 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField507 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField508 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField509 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField510 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField511 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField512 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField513 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField514 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField515 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField516 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField517 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField518 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField519 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField520 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField521 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField522 As System.Windows.Forms.PictureBox
End Class
