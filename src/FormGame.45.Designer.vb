Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField554 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField555 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField556 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField557 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField558 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField559 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField560 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField561 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField562 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField563 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField564 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField565 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField566 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField567 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField568 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField569 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField570 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField571 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField572 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField573 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField574 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField575 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField576 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField577 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField578 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField579 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField580 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField581 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField582 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField583 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField584 As System.Windows.Forms.PictureBox
End Class
