Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField647 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField648 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField649 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField650 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField651 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField652 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField653 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField654 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField655 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField656 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField657 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField658 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField659 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField660 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField661 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField662 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField663 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField664 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField665 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField666 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField667 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField668 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField669 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField670 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField671 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField672 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField673 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField674 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField675 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField676 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField677 As System.Windows.Forms.PictureBox
End Class
