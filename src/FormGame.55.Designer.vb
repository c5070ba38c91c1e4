Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField864 As PictureBox
    Friend WithEvents PictureBoxField865 As PictureBox
    Friend WithEvents PictureBoxField866 As PictureBox
    Friend WithEvents PictureBoxField867 As PictureBox
    Friend WithEvents PictureBoxField868 As PictureBox
    Friend WithEvents PictureBoxField869 As PictureBox
    Friend WithEvents PictureBoxField870 As PictureBox
    Friend WithEvents PictureBoxField871 As PictureBox
    Friend WithEvents PictureBoxField872 As PictureBox
    Friend WithEvents PictureBoxField873 As PictureBox
    Friend WithEvents PictureBoxField874 As PictureBox
    Friend WithEvents PictureBoxField875 As PictureBox
    Friend WithEvents PictureBoxField876 As PictureBox
    Friend WithEvents PictureBoxField877 As PictureBox
    Friend WithEvents PictureBoxField878 As PictureBox
    Friend WithEvents PictureBoxField879 As PictureBox
    Friend WithEvents PictureBoxField880 As PictureBox
    Friend WithEvents PictureBoxField881 As PictureBox
    Friend WithEvents PictureBoxField882 As PictureBox
    Friend WithEvents PictureBoxField883 As PictureBox
    Friend WithEvents PictureBoxField884 As PictureBox
    Friend WithEvents PictureBoxField885 As PictureBox
    Friend WithEvents PictureBoxField886 As PictureBox
    Friend WithEvents PictureBoxField887 As PictureBox
    Friend WithEvents PictureBoxField888 As PictureBox
    Friend WithEvents PictureBoxField889 As PictureBox
    Friend WithEvents PictureBoxField890 As PictureBox
    Friend WithEvents PictureBoxField891 As PictureBox
    Friend WithEvents PictureBoxField892 As PictureBox
    Friend WithEvents PictureBoxField893 As PictureBox
    Friend WithEvents PictureBoxField894 As PictureBox
End Class
