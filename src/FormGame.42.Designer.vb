Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField461 As PictureBox
    Friend WithEvents PictureBoxField462 As PictureBox
    Friend WithEvents PictureBoxField463 As PictureBox
    Friend WithEvents PictureBoxField464 As PictureBox
    Friend WithEvents PictureBoxField465 As PictureBox
    Friend WithEvents PictureBoxField466 As PictureBox
    Friend WithEvents PictureBoxField467 As PictureBox
    Friend WithEvents PictureBoxField468 As PictureBox
    Friend WithEvents PictureBoxField469 As PictureBox
    Friend WithEvents PictureBoxField470 As PictureBox
    Friend WithEvents PictureBoxField471 As PictureBox
    Friend WithEvents PictureBoxField472 As PictureBox
    Friend WithEvents PictureBoxField473 As PictureBox
    Friend WithEvents PictureBoxField474 As PictureBox
    Friend WithEvents PictureBoxField475 As PictureBox
    Friend WithEvents PictureBoxField476 As PictureBox
    Friend WithEvents PictureBoxField477 As PictureBox
    Friend WithEvents PictureBoxField478 As PictureBox
    Friend WithEvents PictureBoxField479 As PictureBox
    Friend WithEvents PictureBoxField480 As PictureBox
    Friend WithEvents PictureBoxField481 As PictureBox
    Friend WithEvents PictureBoxField482 As PictureBox
    Friend WithEvents PictureBoxField483 As PictureBox
    Friend WithEvents PictureBoxField484 As PictureBox
    Friend WithEvents PictureBoxField485 As PictureBox
    Friend WithEvents PictureBoxField486 As PictureBox
    Friend WithEvents PictureBoxField487 As PictureBox
    Friend WithEvents PictureBoxField488 As PictureBox
    Friend WithEvents PictureBoxField489 As PictureBox
    Friend WithEvents PictureBoxField490 As PictureBox
    Friend WithEvents PictureBoxField491 As PictureBox
End Class
