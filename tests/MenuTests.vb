''' <summary>
''' The menu's jobs through FormMenu's own handlers, raised on its controls. Each test
''' starts in a working folder without language and saved games, with a new menu.
''' </summary>
<TestFixture>
Public Class MenuTests

    ''' <summary>
    ''' Returns the menu's default instance, which is shared within a test. After FreshStart sets it
    ''' to Nothing, the first call builds a new FormMenu and later calls return that same one.
    ''' </summary>
    Private Shared Function TheMenu() As FormMenu
        Return Global.Renmelix.My.MyProject.Forms.FormMenu
    End Function
    ''' <summary>Starts the menu with English saved, as on every start after the first.</summary>
    Private Shared Sub StartInEnglish()
        ' EnglishWritesTheMenuAndTheNextStartGoesToIt shows that a start after clicking English
        ' reads Language 1 from this file, so writing "1" before Show gives that same start.
        File.WriteAllText("RenmelixLanguage", "1")
        TheMenu.Show()
    End Sub

    <SetUp>
    Public Sub FreshStart()
        ' Without these files every test begins as a first start with no saved game. File.Delete
        ' raises no error when a file is absent.
        For Each name In {"RenmelixLanguage", "RenmelixGame1", "RenmelixGame2", "RenmelixGame3", "RenmelixGame4"}
            File.Delete(name)
        Next
        ' The script fields are shared across tests, so they are reset to known values. With
        ' FieldNumber 1, four clicks on the map reach 5; with OnePlayerMode True, one click on the
        ' mode turns it off; with ComputerAttributes 0, three clicks reach 3.
        script.SoundOn = False : script.FieldNumber = 1 : script.OnePlayerMode = True : script.ComputerAttributes = 0
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next TheMenu call
        ' creates a new menu.
        Global.Renmelix.My.MyProject.Forms.FormMenu = Nothing
    End Sub

    <TearDown>
    Public Sub CloseBoard()
        ' Drops any board a test opened, so a later test that reaches FormGame gets a new one.
        Global.Renmelix.My.MyProject.Forms.FormGame = Nothing
    End Sub

    <Test>
    Public Sub FirstStartShowsTheLanguagePanel()
        ' No language file is present, so this start shows the language choice instead of the
        ' menu.
        TheMenu.Show()
        Assert.That(TheMenu.PanelLanguage.Visible And Not TheMenu.PanelMenu.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub EnglishWritesTheMenuAndTheNextStartGoesToIt()
        TheMenu.Show()
        Click(TheMenu.LabelEnglish)
        Assert.That(TheMenu.LabelNewGame.Text, [Is].EqualTo(Global.Renmelix.My.Resources.NewGame1))
        ' Language is cleared and the menu rebuilt, so reading 1 after Show proves the value came
        ' from the saved file and not from memory.
        script.Language = 0
        Global.Renmelix.My.MyProject.Forms.FormMenu = Nothing
        TheMenu.Show()
        Assert.That(script.Language, [Is].EqualTo(1))
        Assert.That(TheMenu.PanelMenu.Visible And Not TheMenu.PanelLanguage.Visible, [Is].True)
        Assert.That(TheMenu.LabelNewGame.Text, [Is].EqualTo(Global.Renmelix.My.Resources.NewGame1))
    End Sub

    <Test>
    Public Sub OnePlayerGameWithDifficulty3AndMap5OpensTheBoardInSlot1()
        StartInEnglish()
        Click(TheMenu.LabelNewGame)
        TheMenu.TextBoxBluePlayerName.Text = "Ann"
        Click(TheMenu.LabelDifficultyLevel3)
        ' The map number goes 1, 2, 3, 4, 5, which the label shows as " 5/12".
        For i = 1 To 4
            Click(TheMenu.PictureBoxField)
        Next
        Assert.That(TheMenu.LabelFieldNumber.Text, Does.EndWith(" 5/12"))
        Click(TheMenu.LabelPlay)
        Assert.That(TheMenu.PanelWait.Visible And TheMenu.TimerDelay.Enabled, [Is].True)
        ' Raising OnTick runs the timer handler at once without waiting. That handler opens the
        ' board, hides the menu and stops the timer.
        Raise(TheMenu.TimerDelay, "OnTick", EventArgs.Empty)
        Dim Board = Global.Renmelix.My.MyProject.Forms.FormGame
        Assert.That(Board.Visible And Not TheMenu.Visible And Not TheMenu.TimerDelay.Enabled, [Is].True)
        Assert.That({script.GameNumber, script.DifficultyLevel, script.FieldNumber}, [Is].EqualTo({1, 3, 5}))
        Assert.That({Board.LabelBluePlayerName.Text, Board.LabelRedPlayerName.Text}, [Is].EqualTo({"Ann", Global.Renmelix.My.Resources.Computer1}))
        ' Map 5's river runs along rows 14 and 15 from column 15 to 44 only.
        Assert.That({script.FieldState(20, 14), script.FieldState(20, 15), script.FieldState(5, 14)}, [Is].EqualTo({14, 15, 0}))
    End Sub

    <Test>
    Public Sub OnceSlot1IsSavedTheNextNewGameTakesSlot2()
        ' With RenmelixGame1 on disk, a new game takes the next free slot, 2.
        script.GameNumber = 1 : script.SaveGame()
        StartInEnglish()
        Click(TheMenu.LabelNewGame)
        Click(TheMenu.LabelPlay)
        ' Stopping the timer keeps the board from opening, so only the slot choice is checked.
        TheMenu.TimerDelay.Enabled = False
        Assert.That(script.GameNumber, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub ContinueListsTheSavedGamesAndLoadsOne()
        ' A blue and a red base with their resources, as on any board.
        script.FieldState(7, 7) = 3 : script.FieldState(52, 22) = 9 : script.Resources(0) = 500 : script.Resources(7) = 500
        script.BluePlayerName = "Ann" : script.RedPlayerName = "Bob" : script.GameNumber = 2 : script.SaveGame()
        StartInEnglish()
        Click(TheMenu.LabelContinueGame)
        Assert.That(TheMenu.PanelContinueGame.Visible And TheMenu.LabelSavedGame2.Visible And TheMenu.LabelDeleteGame2.Visible, [Is].True)
        Assert.That(TheMenu.LabelSavedGame1.Visible Or TheMenu.LabelSavedGame3.Visible Or TheMenu.LabelSavedGame4.Visible, [Is].False)
        Assert.That(TheMenu.LabelSavedGame2.Text, Does.Contain("Ann vs Bob"))
        ' These values are overwritten so that the asserts below can only pass if the values come
        ' from slot 2's file.
        script.BluePlayerName = "x" : script.GameNumber = 1
        Click(TheMenu.LabelSavedGame2)
        Raise(TheMenu.TimerDelay, "OnTick", EventArgs.Empty)
        Assert.That(script.GameNumber, [Is].EqualTo(2))
        Assert.That(Global.Renmelix.My.MyProject.Forms.FormGame.LabelBluePlayerName.Text, [Is].EqualTo("Ann"))
    End Sub

    <Test>
    Public Sub DeletingAGameRemovesItsFileAndItsLine()
        ' Two slots are saved so the test can check that deleting slot 3 leaves slot 4 and its
        ' line in place.
        script.GameNumber = 3 : script.SaveGame()
        script.GameNumber = 4 : script.SaveGame()
        StartInEnglish()
        Click(TheMenu.LabelContinueGame)
        Click(TheMenu.LabelDeleteGame3)
        Assert.That(File.Exists("RenmelixGame3") Or TheMenu.LabelSavedGame3.Visible Or TheMenu.LabelDeleteGame3.Visible, [Is].False)
        Assert.That(File.Exists("RenmelixGame4") And TheMenu.LabelSavedGame4.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub AboutAndBack()
        StartInEnglish()
        Click(TheMenu.LabelAbout)
        Assert.That(TheMenu.PanelAbout.Visible And Not TheMenu.PanelMenu.Visible, [Is].True)
        Click(TheMenu.LabelAboutBack)
        Assert.That(TheMenu.PanelMenu.Visible And Not TheMenu.PanelAbout.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub ExitClosesTheMainForm()
        StartInEnglish()
        ' The reference is kept because, once Exit disposes the menu, TheMenu would hand back a
        ' new one.
        Dim Menu = TheMenu()
        Click(Menu.LabelExit)
        Assert.That(Menu.IsDisposed, [Is].True)
    End Sub

    ''' <summary>
    ''' The new-game choices go round: two players and back, the four attribute pairs, map 12 to 1.
    ''' </summary>
    <Test>
    Public Sub NewGameChoicesGoRound()
        StartInEnglish()
        Click(TheMenu.LabelNewGame)
        Click(TheMenu.LabelGameMode)
        Assert.That(script.OnePlayerMode Or TheMenu.LabelDifficultyLevel3.Visible, [Is].False)
        Click(TheMenu.LabelGameMode)
        Assert.That(script.OnePlayerMode And TheMenu.LabelDifficultyLevel3.Visible, [Is].True)
        ' Three clicks from 0 give 3, and a fourth wraps back to 0.
        For i = 1 To 3
            Click(TheMenu.LabelAttributes)
        Next
        Assert.That(script.ComputerAttributes, [Is].EqualTo(3))
        Assert.That(TheMenu.LabelAttributes.Text, [Is].EqualTo(Global.Renmelix.My.Resources.Offensive1 & vbNewLine & Global.Renmelix.My.Resources.And1 & " " & Global.Renmelix.My.Resources.Courageous1))
        Click(TheMenu.LabelAttributes)
        Assert.That(script.ComputerAttributes, [Is].EqualTo(0))
        ' 12 is the last map, so one click wraps to map 1.
        script.FieldNumber = 12
        Click(TheMenu.LabelFieldNumber)
        Assert.That(script.FieldNumber, [Is].EqualTo(1))
    End Sub
End Class
