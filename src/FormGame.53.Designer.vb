Partial Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    Friend WithEvents PictureBoxField802 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField803 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField804 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField805 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField806 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField807 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField808 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField809 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField810 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField811 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField812 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField813 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField814 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField815 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField816 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField817 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField818 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField819 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField820 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField821 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField822 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField823 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField824 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField825 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField826 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField827 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField828 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField829 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField830 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField831 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField832 As System.Windows.Forms.PictureBox
#End Region
End Class
