Partial Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナによって生成されたコード "

    Friend WithEvents PictureBoxField740 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField741 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField742 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField743 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField744 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField745 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField746 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField747 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField748 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField749 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField750 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField751 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField752 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField753 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField754 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField755 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField756 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField757 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField758 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField759 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField760 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField761 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField762 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField763 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField764 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField765 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField766 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField767 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField768 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField769 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField770 As System.Windows.Forms.PictureBox
#End Region

End Class
