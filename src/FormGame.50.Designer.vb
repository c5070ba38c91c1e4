Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField709 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField710 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField711 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField712 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField713 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField714 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField715 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField716 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField717 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField718 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField719 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField720 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField721 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField722 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField723 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField724 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField725 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField726 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField727 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField728 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField729 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField730 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField731 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField732 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField733 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField734 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField735 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField736 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField737 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField738 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField739 As System.Windows.Forms.PictureBox
End Class
