Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField307 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField308 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField309 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField310 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField311 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField312 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField313 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField314 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField315 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField316 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField317 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField318 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField319 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField320 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField321 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField322 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField323 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField324 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField325 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField326 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField327 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField328 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField329 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField330 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField331 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField332 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField333 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField334 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField335 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField336 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField337 As System.Windows.Forms.PictureBox
End Class
