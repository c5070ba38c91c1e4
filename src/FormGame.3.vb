' Declares thirty picture-box fields of the game form, numbered 1437 through 1466, in a partial
' class so these declarations join the rest of FormGame when compiled. Each field is Friend and
' WithEvents, so code in the same assembly can reach it, and any method whose Handles clause names
' it receives its events.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form
#Region "Windows 作成コード"

    ''' <summary>
    ''' WithEvents makes the field a property, so assigning a new PictureBox unhooks Handles-bound
    ''' handlers from the old control and hooks them to the new one, keeping the event wiring.
    ''' </summary>
    Friend WithEvents PictureBoxField1437 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1438 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1439 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1440 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1441 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1442 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1443 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1444 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1445 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1446 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1447 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1448 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1449 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1450 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Friend scope lets other types in the assembly read and replace these fields directly.
    ''' </summary>
    Friend WithEvents PictureBoxField1451 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1452 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1453 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1454 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1455 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1456 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1457 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1458 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1459 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1460 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1461 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1462 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1463 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1464 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxField1465 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Holds Nothing until a PictureBox is assigned, so using its members before then throws
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents PictureBoxField1466 As System.Windows.Forms.PictureBox
#End Region
End Class
