Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField523 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField524 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField525 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField526 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField527 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField528 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField529 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField530 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField531 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField532 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField533 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField534 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField535 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField536 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField537 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField538 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField539 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField540 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField541 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField542 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField543 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField544 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField545 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField546 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField547 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField548 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField549 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField550 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField551 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField552 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField553 As System.Windows.Forms.PictureBox

End Class
