Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField400 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField401 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField402 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField403 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField404 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField405 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField406 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField407 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField408 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField409 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField410 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField411 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField412 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField413 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField414 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField415 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField416 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField417 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField418 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField419 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField420 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField421 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField422 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField423 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField424 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField425 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField426 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField427 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField428 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField429 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField430 As System.Windows.Forms.PictureBox
End Class
