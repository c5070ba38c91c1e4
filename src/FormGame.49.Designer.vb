Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField678 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField679 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField680 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField681 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField682 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField683 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField684 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField685 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField686 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField687 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField688 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField689 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField690 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField691 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField692 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField693 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField694 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField695 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField696 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField697 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField698 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField699 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField700 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField701 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField702 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField703 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField704 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField705 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField706 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField707 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField708 As System.Windows.Forms.PictureBox

End Class
