Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField214 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField215 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField216 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField217 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField218 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField219 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField220 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField221 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField222 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField223 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField224 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField225 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField226 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField227 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField228 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField229 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField230 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField231 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField232 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField233 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField234 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField235 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField236 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField237 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField238 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField239 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField240 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField241 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField242 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField243 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField244 As System.Windows.Forms.PictureBox

End Class
