Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField833 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField834 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField835 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField836 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField837 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField838 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField839 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField840 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField841 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField842 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField843 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField844 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField845 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField846 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField847 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField848 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField849 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField850 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField851 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField852 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField853 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField854 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField855 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField856 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField857 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField858 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField859 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField860 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField861 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField862 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField863 As System.Windows.Forms.PictureBox
End Class
