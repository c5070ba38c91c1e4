Partial Class FormGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanelStatusScreen As System.Windows.Forms.Panel
    Friend WithEvents TimerClock As System.Windows.Forms.Timer
    Friend WithEvents LabelBluePlayerName As System.Windows.Forms.Label
    Friend WithEvents LabelRedPlayerName As System.Windows.Forms.Label
    Friend WithEvents LabelVs As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLogoLeft As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLogoRight As System.Windows.Forms.PictureBox
    Friend WithEvents LabelRound As System.Windows.Forms.Label
    Friend WithEvents PictureBoxTurn As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField27 As System.Windows.Forms.PictureBox

End Class
