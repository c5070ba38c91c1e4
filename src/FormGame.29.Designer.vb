Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxField59 As PictureBox
    Friend WithEvents PictureBoxField60 As PictureBox
    Friend WithEvents PictureBoxField61 As PictureBox
    Friend WithEvents PictureBoxField62 As PictureBox
    Friend WithEvents PictureBoxField63 As PictureBox
    Friend WithEvents PictureBoxField64 As PictureBox
    Friend WithEvents PictureBoxField65 As PictureBox
    Friend WithEvents PictureBoxField66 As PictureBox
    Friend WithEvents PictureBoxField67 As PictureBox
    Friend WithEvents PictureBoxField68 As PictureBox
    Friend WithEvents PictureBoxField69 As PictureBox
    Friend WithEvents PictureBoxField70 As PictureBox
    Friend WithEvents PictureBoxField71 As PictureBox
    Friend WithEvents PictureBoxField72 As PictureBox
    Friend WithEvents PictureBoxField73 As PictureBox
    Friend WithEvents PictureBoxField74 As PictureBox
    Friend WithEvents PictureBoxField75 As PictureBox
    Friend WithEvents PictureBoxField76 As PictureBox
    Friend WithEvents PictureBoxField77 As PictureBox
    Friend WithEvents PictureBoxField78 As PictureBox
    Friend WithEvents PictureBoxField79 As PictureBox
    Friend WithEvents PictureBoxField80 As PictureBox
    Friend WithEvents PictureBoxField81 As PictureBox
    Friend WithEvents PictureBoxField82 As PictureBox
    Friend WithEvents PictureBoxField83 As PictureBox
    Friend WithEvents PictureBoxField84 As PictureBox
    Friend WithEvents PictureBoxField85 As PictureBox
    Friend WithEvents PictureBoxField86 As PictureBox
    Friend WithEvents PictureBoxField87 As PictureBox
    Friend WithEvents PictureBoxField88 As PictureBox
    Friend WithEvents PictureBoxField89 As PictureBox
End Class
