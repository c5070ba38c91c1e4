Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField369 As PictureBox
    Friend WithEvents PictureBoxField370 As PictureBox
    Friend WithEvents PictureBoxField371 As PictureBox
    Friend WithEvents PictureBoxField372 As PictureBox
    Friend WithEvents PictureBoxField373 As PictureBox
    Friend WithEvents PictureBoxField374 As PictureBox
    Friend WithEvents PictureBoxField375 As PictureBox
    Friend WithEvents PictureBoxField376 As PictureBox
    Friend WithEvents PictureBoxField377 As PictureBox
    Friend WithEvents PictureBoxField378 As PictureBox
    Friend WithEvents PictureBoxField379 As PictureBox
    Friend WithEvents PictureBoxField380 As PictureBox
    Friend WithEvents PictureBoxField381 As PictureBox
    Friend WithEvents PictureBoxField382 As PictureBox
    Friend WithEvents PictureBoxField383 As PictureBox
    Friend WithEvents PictureBoxField384 As PictureBox
    Friend WithEvents PictureBoxField385 As PictureBox
    Friend WithEvents PictureBoxField386 As PictureBox
    Friend WithEvents PictureBoxField387 As PictureBox
    Friend WithEvents PictureBoxField388 As PictureBox
    Friend WithEvents PictureBoxField389 As PictureBox
    Friend WithEvents PictureBoxField390 As PictureBox
    Friend WithEvents PictureBoxField391 As PictureBox
    Friend WithEvents PictureBoxField392 As PictureBox
    Friend WithEvents PictureBoxField393 As PictureBox
    Friend WithEvents PictureBoxField394 As PictureBox
    Friend WithEvents PictureBoxField395 As PictureBox
    Friend WithEvents PictureBoxField396 As PictureBox
    Friend WithEvents PictureBoxField397 As PictureBox
    Friend WithEvents PictureBoxField398 As PictureBox
    Friend WithEvents PictureBoxField399 As PictureBox
End Class
