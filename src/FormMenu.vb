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

    ''' <summary>
    ''' Every panel is shown in the main menu's place (the designer's 375/225 with 400 by 250,
    ''' scaled with the form). A saved language (RenmelixLanguage, written by script.SetLanguage)
    ''' leads straight to the main menu; without it the language panel is shown first.
    ''' </summary>
    Private Sub FormMenu_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If My.Computer.FileSystem.FileExists("RenmelixLanguage") Then
            script.Language = My.Computer.FileSystem.ReadAllText("RenmelixLanguage")
            script.WriteMenu()
            PanelMenu.Show()
        Else
            PanelLanguage.Bounds = PanelMenu.Bounds
            PanelLanguage.Show()
        End If
    End Sub

    ''' <summary>
    ''' Escape leaves an open panel through its Back label, Return starts the game from the
    ''' new-game panel.
    ''' </summary>
    Private Sub FormMenu_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                If PanelNewGame.Visible Then LabelNewGameBack_Click(sender, e)
                If PanelContinueGame.Visible Then LabelContinueGameBack_Click(sender, e)
                If PanelAbout.Visible Then LabelAboutBack_Click(sender, e)
            Case Keys.Return : If PanelNewGame.Visible Then LabelPlay_Click(sender, e)
        End Select
    End Sub

    ' Deutsch, English, Français and Italiano are languages 0, 1, 2 and 3, the suffixes of the resources.
    Private Sub LabelDeutsch_Click(sender As Object, e As System.EventArgs) Handles LabelDeutsch.Click
        script.SetLanguage(0)
    End Sub
    Private Sub LabelEnglish_Click(sender As Object, e As System.EventArgs) Handles LabelEnglish.Click
        script.SetLanguage(1)
    End Sub
    Private Sub LabelFrancais_Click(sender As Object, e As System.EventArgs) Handles LabelFrancais.Click
        script.SetLanguage(2)
    End Sub
    Private Sub LabelItaliano_Click(sender As Object, e As System.EventArgs) Handles LabelItaliano.Click
        script.SetLanguage(3)
    End Sub

    Private Sub LabelNewGame_Click(sender As Object, e As System.EventArgs) Handles LabelNewGame.Click
        script.PlaySound(My.Resources.Click)
        PanelMenu.Hide()
        PanelNewGame.Bounds = PanelMenu.Bounds
        PanelNewGame.Show()
    End Sub
    Private Sub LabelNewGameBack_Click(sender As Object, e As System.EventArgs) Handles LabelNewGameBack.Click
        script.PlaySound(My.Resources.ClickDouble)
        PanelNewGame.Hide()
        PanelMenu.Show()
    End Sub

    ''' <summary>
    ''' One label switches between one and two players.
    ''' </summary>
    Private Sub LabelGameMode_Click(sender As Object, e As System.EventArgs) Handles LabelGameMode.Click
        script.PlaySound(My.Resources.Click)
        If script.OnePlayerMode Then script.SwitchToTwoPlayersMode() Else script.SwitchToOnePlayerMode()
    End Sub

    ''' <summary>
    ''' The chosen level is drawn black on lime with the default cursor, as the designer draws
    ''' level 1; its text is the level.
    ''' </summary>
    Private Sub LabelDifficultyLevel_Click(sender As Object, e As System.EventArgs) Handles LabelDifficultyLevel1.Click, LabelDifficultyLevel2.Click, LabelDifficultyLevel3.Click, LabelDifficultyLevel4.Click, LabelDifficultyLevel5.Click
        script.PlaySound(My.Resources.Click)
        For Each Level As Label In {LabelDifficultyLevel1, LabelDifficultyLevel2, LabelDifficultyLevel3, LabelDifficultyLevel4, LabelDifficultyLevel5}
            Level.BackColor = Color.Transparent : Level.ForeColor = Color.White : Level.Cursor = Cursors.Hand
        Next
        Dim Chosen As Label = sender
        Chosen.BackColor = Color.Lime : Chosen.ForeColor = Color.Black : Chosen.Cursor = Cursors.Default
        script.DifficultyLevel = Chosen.Text
    End Sub

    ''' <summary>
    ''' ComputerAttributes goes round 0 to 3: 0 and 1 are defensive, 2 and 3 offensive; 0 and 2
    ''' are cautious, 1 and 3 courageous, as script.SetValues reads them.
    ''' </summary>
    Private Sub LabelAttributes_Click(sender As Object, e As System.EventArgs) Handles LabelAttributes.Click
        script.PlaySound(My.Resources.Click)
        script.ComputerAttributes = (script.ComputerAttributes + 1) Mod 4
        Dim Defensive As Boolean = script.ComputerAttributes < 2
        Dim Cautious As Boolean = script.ComputerAttributes Mod 2 = 0
        Select Case script.Language
            Case 0 : LabelAttributes.Text = If(Defensive, My.Resources.Defensive0, My.Resources.Offensive0) & vbNewLine & My.Resources.And0 & " " & If(Cautious, My.Resources.Cautious0, My.Resources.Courageous0)
            Case 1 : LabelAttributes.Text = If(Defensive, My.Resources.Defensive1, My.Resources.Offensive1) & vbNewLine & My.Resources.And1 & " " & If(Cautious, My.Resources.Cautious1, My.Resources.Courageous1)
            Case 2 : LabelAttributes.Text = If(Defensive, My.Resources.Defensive2, My.Resources.Offensive2) & vbNewLine & My.Resources.And2 & " " & If(Cautious, My.Resources.Cautious2, My.Resources.Courageous2)
            Case 3 : LabelAttributes.Text = If(Defensive, My.Resources.Defensive3, My.Resources.Offensive3) & vbNewLine & My.Resources.And3 & " " & If(Cautious, My.Resources.Cautious3, My.Resources.Courageous3)
        End Select
    End Sub

    ''' <summary>
    ''' The picture and the label beneath it both step to the next of the twelve fields, after 12
    ''' back to 1.
    ''' </summary>
    Private Sub PictureBoxField_Click(sender As Object, e As System.EventArgs) Handles PictureBoxField.Click, LabelFieldNumber.Click
        script.PlaySound(My.Resources.Click)
        script.FieldNumber = script.FieldNumber Mod 12 + 1
        Select Case script.Language
            Case 0 : LabelFieldNumber.Text = My.Resources.Field0 & " " & script.FieldNumber & "/12"
            Case 1 : LabelFieldNumber.Text = My.Resources.Field1 & " " & script.FieldNumber & "/12"
            Case 2 : LabelFieldNumber.Text = My.Resources.Field2 & " " & script.FieldNumber & "/12"
            Case 3 : LabelFieldNumber.Text = My.Resources.Field3 & " " & script.FieldNumber & "/12"
        End Select
    End Sub

    ''' <summary>
    ''' The new game takes the first slot without a RenmelixGame file; the menu hides New Game
    ''' while all four are used. TimerDelay opens the board once the wait panel is drawn.
    ''' </summary>
    Private Sub LabelPlay_Click(sender As Object, e As System.EventArgs) Handles LabelPlay.Click
        script.PlaySound(My.Resources.ClickTriple)
        script.BluePlayerName = TextBoxBluePlayerName.Text
        script.RedPlayerName = TextBoxRedPlayerName.Text
        script.GameNumber = 1
        Do While My.Computer.FileSystem.FileExists("RenmelixGame" & script.GameNumber)
            script.GameNumber += 1
        Loop
        PanelNewGame.Hide()
        Select Case script.Language
            Case 0 : LabelTitle.Text = My.Resources.PleaseWait0
            Case 1 : LabelTitle.Text = My.Resources.PleaseWait1
            Case 2 : LabelTitle.Text = My.Resources.PleaseWait2
            Case 3 : LabelTitle.Text = My.Resources.PleaseWait3
        End Select
        PanelWait.Bounds = PanelMenu.Bounds
        PanelWait.Show()
        TimerDelay.Enabled = True
    End Sub

    ''' <summary>
    ''' FormGame's load sets up the board and hides the menu (and sets its cursor back). Behind
    ''' it the menu is set back to the main menu, so that showing it again after the game is
    ''' enough.
    ''' </summary>
    Private Sub TimerDelay_Tick(sender As Object, e As System.EventArgs) Handles TimerDelay.Tick
        TimerDelay.Enabled = False
        Me.Cursor = Cursors.WaitCursor
        FormGame.Show()
        PanelWait.Hide()
        PanelMenu.Show()
        Select Case script.Language
            Case 0 : LabelTitle.Text = My.Resources.Welcome0
            Case 1 : LabelTitle.Text = My.Resources.Welcome1
            Case 2 : LabelTitle.Text = My.Resources.Welcome2
            Case 3 : LabelTitle.Text = My.Resources.Welcome3
        End Select
    End Sub

    ''' <summary>
    ''' Lists the saved slots from script.CheckForSavedGames, each as its date over its header,
    ''' with its delete label beside it.
    ''' </summary>
    Private Sub LabelContinueGame_Click(sender As Object, e As System.EventArgs) Handles LabelContinueGame.Click
        script.PlaySound(My.Resources.Click)
        script.CheckForSavedGames()
        LabelSavedGame1.Text = script.SavedGame1Date & vbNewLine & script.SavedGame1Header
        LabelSavedGame2.Text = script.SavedGame2Date & vbNewLine & script.SavedGame2Header
        LabelSavedGame3.Text = script.SavedGame3Date & vbNewLine & script.SavedGame3Header
        LabelSavedGame4.Text = script.SavedGame4Date & vbNewLine & script.SavedGame4Header
        LabelSavedGame1.Visible = script.SavedGame1Header <> Nothing : LabelDeleteGame1.Visible = script.SavedGame1Header <> Nothing
        LabelSavedGame2.Visible = script.SavedGame2Header <> Nothing : LabelDeleteGame2.Visible = script.SavedGame2Header <> Nothing
        LabelSavedGame3.Visible = script.SavedGame3Header <> Nothing : LabelDeleteGame3.Visible = script.SavedGame3Header <> Nothing
        LabelSavedGame4.Visible = script.SavedGame4Header <> Nothing : LabelDeleteGame4.Visible = script.SavedGame4Header <> Nothing
        ' script.DeleteGame swaps these three when the last game is deleted.
        LabelNoSavedGames.Hide()
        LabelSavedGames.Show()
        LabelDelete.Show()
        PanelMenu.Hide()
        PanelContinueGame.Bounds = PanelMenu.Bounds
        PanelContinueGame.Show()
    End Sub
    ' The slot number is the last character of the label's name.
    Private Sub LabelSavedGame_Click(sender As Object, e As System.EventArgs) Handles LabelSavedGame1.Click, LabelSavedGame2.Click, LabelSavedGame3.Click, LabelSavedGame4.Click
        script.LoadGame(CInt(Strings.Right(sender.Name, 1)))
    End Sub
    Private Sub LabelDeleteGame_Click(sender As Object, e As System.EventArgs) Handles LabelDeleteGame1.Click, LabelDeleteGame2.Click, LabelDeleteGame3.Click, LabelDeleteGame4.Click
        script.DeleteGame(CInt(Strings.Right(sender.Name, 1)))
    End Sub
    Private Sub LabelContinueGameBack_Click(sender As Object, e As System.EventArgs) Handles LabelContinueGameBack.Click
        script.PlaySound(My.Resources.ClickDouble)
        PanelContinueGame.Hide()
        PanelMenu.Show()
    End Sub

    Private Sub LabelAbout_Click(sender As Object, e As System.EventArgs) Handles LabelAbout.Click
        script.PlaySound(My.Resources.Click)
        PanelMenu.Hide()
        PanelAbout.Bounds = PanelMenu.Bounds
        PanelAbout.Show()
    End Sub
    Private Sub LabelAboutBack_Click(sender As Object, e As System.EventArgs) Handles LabelAboutBack.Click
        script.PlaySound(My.Resources.ClickDouble)
        PanelAbout.Hide()
        PanelMenu.Show()
    End Sub

    ''' <summary>
    ''' FormMenu is the main form, so closing it ends the program.
    ''' </summary>
    Private Sub LabelExit_Click(sender As Object, e As System.EventArgs) Handles LabelExit.Click
        script.PlaySound(My.Resources.ClickDouble)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every clickable menu label shows the yellow hover image while the pointer is over it, as
    ''' FormGame's LabelCapitulate does.
    ''' </summary>
    Private Sub Label_MouseEnter(sender As Object, e As System.EventArgs) Handles LabelAbout.MouseEnter, LabelAboutBack.MouseEnter, LabelContinueGame.MouseEnter, LabelContinueGameBack.MouseEnter, LabelDeleteGame1.MouseEnter, LabelDeleteGame2.MouseEnter, LabelDeleteGame3.MouseEnter, LabelDeleteGame4.MouseEnter, LabelDeutsch.MouseEnter, LabelEnglish.MouseEnter, LabelFrancais.MouseEnter, LabelItaliano.MouseEnter, LabelExit.MouseEnter, LabelNewGame.MouseEnter, LabelNewGameBack.MouseEnter, LabelPlay.MouseEnter, LabelSavedGame1.MouseEnter, LabelSavedGame2.MouseEnter, LabelSavedGame3.MouseEnter, LabelSavedGame4.MouseEnter
        sender.Image = My.Resources.LabelHoverYellow
    End Sub
    Private Sub Label_MouseLeave(sender As Object, e As System.EventArgs) Handles LabelAbout.MouseLeave, LabelAboutBack.MouseLeave, LabelContinueGame.MouseLeave, LabelContinueGameBack.MouseLeave, LabelDeleteGame1.MouseLeave, LabelDeleteGame2.MouseLeave, LabelDeleteGame3.MouseLeave, LabelDeleteGame4.MouseLeave, LabelDeutsch.MouseLeave, LabelEnglish.MouseLeave, LabelFrancais.MouseLeave, LabelItaliano.MouseLeave, LabelExit.MouseLeave, LabelNewGame.MouseLeave, LabelNewGameBack.MouseLeave, LabelPlay.MouseLeave, LabelSavedGame1.MouseLeave, LabelSavedGame2.MouseLeave, LabelSavedGame3.MouseLeave, LabelSavedGame4.MouseLeave
        sender.Image = Nothing
    End Sub
End Class
