<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control field below stays Nothing until InitializeComponent assigns it, so code that
    ''' uses them must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed objects are touched only when disposing is True, because on the finalizer
            ' path they may already be collected. The container can be Nothing, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base cleanup sits in Finally so the form and its controls are still released even if
            ' disposing the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelItaliano As System.Windows.Forms.Label
    Friend WithEvents LabelNoSavedGames As System.Windows.Forms.Label
    Friend WithEvents LabelGameMode As System.Windows.Forms.Label
    Friend WithEvents PictureBoxRedPlayer As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxNewGameField2 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelEnterRedPlayerName As System.Windows.Forms.Label
    Friend WithEvents LabelEnterBluePlayerName As System.Windows.Forms.Label
    Friend WithEvents LabelDelete As System.Windows.Forms.Label
    Friend WithEvents LabelSavedGames As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LabelMail As System.Windows.Forms.Label
    Friend WithEvents LabelWeb As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelFrench As System.Windows.Forms.Label
    Friend WithEvents LabelItalian As System.Windows.Forms.Label
    Friend WithEvents LabelObtelor As System.Windows.Forms.Label
    Friend WithEvents LabelDalravio As System.Windows.Forms.Label
    Friend WithEvents LabelFieldNumber As System.Windows.Forms.Label
    Friend WithEvents PictureBoxField As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxWeb As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents LabelDifficultyLevel As System.Windows.Forms.Label
    ''' <summary>
    ''' Difficulty levels are five separate labels numbered 1 to 5, one field per level.
    ''' </summary>
    Friend WithEvents LabelDifficultyLevel1 As System.Windows.Forms.Label
    Friend WithEvents LabelDifficultyLevel5 As System.Windows.Forms.Label
    Friend WithEvents LabelDifficultyLevel4 As System.Windows.Forms.Label
    Friend WithEvents LabelDifficultyLevel3 As System.Windows.Forms.Label
    Friend WithEvents LabelDifficultyLevel2 As System.Windows.Forms.Label
    Friend WithEvents LabelAttributes As System.Windows.Forms.Label
    Friend WithEvents LabelComputerAttributes As System.Windows.Forms.Label
    Friend WithEvents LabelKatja As System.Windows.Forms.Label
    Friend WithEvents LabelKerstin As System.Windows.Forms.Label
End Class
