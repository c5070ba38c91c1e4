Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField987 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField988 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField989 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField990 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField991 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField992 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField993 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField994 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField995 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField996 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField997 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField998 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField999 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1000 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1001 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1002 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1003 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1004 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1005 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1006 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1007 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1008 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1009 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1010 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1011 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1012 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1013 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1014 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1015 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1016 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1017 As System.Windows.Forms.PictureBox
End Class
