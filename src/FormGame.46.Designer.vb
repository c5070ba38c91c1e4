Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField585 As PictureBox
    Friend WithEvents PictureBoxField586 As PictureBox
    Friend WithEvents PictureBoxField587 As PictureBox
    Friend WithEvents PictureBoxField588 As PictureBox
    Friend WithEvents PictureBoxField589 As PictureBox
    Friend WithEvents PictureBoxField590 As PictureBox
    Friend WithEvents PictureBoxField591 As PictureBox
    Friend WithEvents PictureBoxField592 As PictureBox
    Friend WithEvents PictureBoxField593 As PictureBox
    Friend WithEvents PictureBoxField594 As PictureBox
    Friend WithEvents PictureBoxField595 As PictureBox
    Friend WithEvents PictureBoxField596 As PictureBox
    Friend WithEvents PictureBoxField597 As PictureBox
    Friend WithEvents PictureBoxField598 As PictureBox
    Friend WithEvents PictureBoxField599 As PictureBox
    Friend WithEvents PictureBoxField600 As PictureBox
    Friend WithEvents PictureBoxField601 As PictureBox
    Friend WithEvents PictureBoxField602 As PictureBox
    Friend WithEvents PictureBoxField603 As PictureBox
    Friend WithEvents PictureBoxField604 As PictureBox
    Friend WithEvents PictureBoxField605 As PictureBox
    Friend WithEvents PictureBoxField606 As PictureBox
    Friend WithEvents PictureBoxField607 As PictureBox
    Friend WithEvents PictureBoxField608 As PictureBox
    Friend WithEvents PictureBoxField609 As PictureBox
    Friend WithEvents PictureBoxField610 As PictureBox
    Friend WithEvents PictureBoxField611 As PictureBox
    Friend WithEvents PictureBoxField612 As PictureBox
    Friend WithEvents PictureBoxField613 As PictureBox
    Friend WithEvents PictureBoxField614 As PictureBox
    Friend WithEvents PictureBoxField615 As PictureBox

End Class
