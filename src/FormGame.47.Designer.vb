Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField616 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField617 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField618 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField619 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField620 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField621 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField622 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField623 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField624 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField625 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField626 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField627 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField628 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField629 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField630 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField631 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField632 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField633 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField634 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField635 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField636 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField637 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField638 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField639 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField640 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField641 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField642 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField643 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField644 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField645 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField646 As System.Windows.Forms.PictureBox

End Class
