Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField771 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField772 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField773 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField774 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField775 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField776 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField777 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField778 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField779 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField780 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField781 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField782 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField783 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField784 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField785 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField786 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField787 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField788 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField789 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField790 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField791 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField792 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField793 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField794 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField795 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField796 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField797 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField798 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField799 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField800 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField801 As System.Windows.Forms.PictureBox
End Class
