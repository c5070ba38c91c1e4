' Sets the text of every main-menu label and tooltip for the current language, then plays a
' startup sound, and lets the player change that language. WriteMenu reads the shared Language
' index and picks the matching numbered resource strings. SetLanguage plays a click, stores the
' new index in a file, and calls WriteMenu again so the menu shows the new text. PlaySound is the
' shared sound gate. It reads SoundOn, BlueTurn and OnePlayerMode, and it blocks its caller until
' the sound ends.
Partial Module script

#Region "Write Menu"
    ''' <summary>
    ''' Rebuilds all menu text from scratch, so it can be called again after a language change
    ''' without leaving text from the old language. Each Case block sets the same controls in the
    ''' same order. The only difference is the resource suffix, which equals the Language index, so
    ''' a new control must be added to all four blocks.
    ''' </summary>
    Public Sub WriteMenu()
        ' Only the indexes 0 to 3 are handled, and there is no Case Else. If Language holds any
        ' other value, no label or tooltip in this Select changes. The code after End Select still
        ' runs.
        Select Case Language
            Case 0
#Region "Deutsch"
                FormMenu.LabelTitle.Text = My.Resources.Welcome0
                FormMenu.LabelNewGame.Text = My.Resources.NewGame0
                FormMenu.LabelContinueGame.Text = My.Resources.ContinueGame0
                FormMenu.LabelAbout.Text = My.Resources.About0
                FormMenu.LabelExit.Text = My.Resources.Exit0
                FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode0
                FormMenu.LabelEnterBluePlayerName.Text = My.Resources.EnterPlayerNameHere0
                FormMenu.LabelEnterRedPlayerName.Text = My.Resources.EnterPlayerNameHere0
                ' Fills the red player's name box with the localized computer name. This
                ' overwrites anything already typed there each time the menu is rewritten.
                FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer0
                FormMenu.LabelDifficultyLevel.Text = My.Resources.DifficultyLevel0 & ":"
                ' The field counter is reset to the first of twelve fields. If the player browsed
                ' to another field, this display no longer matches that choice after a language
                ' change.
                FormMenu.LabelFieldNumber.Text = My.Resources.Field0 & " 1/12"
                FormMenu.LabelComputerAttributes.Text = My.Resources.Attributes0
                ' The attributes text is built from three resources. vbNewLine splits it onto two
                ' lines, giving the form "Defensive", a line break, then "and Cautious".
                FormMenu.LabelAttributes.Text = My.Resources.Defensive0 & vbNewLine & My.Resources.And0 & " " & My.Resources.Cautious0
                FormMenu.LabelPlay.Text = My.Resources.Play0
                FormMenu.LabelNewGameBack.Text = My.Resources.Back0
                FormMenu.LabelAboutBack.Text = My.Resources.Back0
                FormMenu.LabelSavedGames.Text = My.Resources.SavedGames0 & ":"
                FormMenu.LabelDelete.Text = My.Resources.Delete0
                FormMenu.LabelNoSavedGames.Text = My.Resources.NoSavedGames0
                FormMenu.LabelContinueGameBack.Text = My.Resources.Back0
                FormMenu.LabelAuthor.Text = My.Resources.Author0 & ":"
                FormMenu.LabelLicense.Text = My.Resources.License0 & ": Freeware"
                ' Only the word before the tool name comes from resources. The parentheses and the
                ' rest of the sentence are fixed and stay the same in every language.
                FormMenu.LabelProgrammingLanguage.Text = "(" & My.Resources.WrittenIn0 & " VB 2008 Express)"
                FormMenu.LabelManyThanks.Text = My.Resources.ManyThanks0
                FormMenu.LabelItalian.Text = My.Resources.ItalianTranslation0
                FormMenu.LabelFrench.Text = My.Resources.FrenchTranslation0
                ' Tooltips are set through the form's single ToolTip component. Calling SetToolTip
                ' again for the same control replaces its earlier text, so a language switch
                ' leaves no stale tips.
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelGameMode, My.Resources.ToolTipGameMode0)
                ' The four difficulty-level labels, 2 to 5, share one tooltip string. Changing
                ' that resource changes all four at once.
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel2, My.Resources.ToolTipDifficultyLevel0)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel3, My.Resources.ToolTipDifficultyLevel0)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel4, My.Resources.ToolTipDifficultyLevel0)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel5, My.Resources.ToolTipDifficultyLevel0)
                ' The field picture and the field counter label share one tooltip, so hovering
                ' either one shows the same help.
                FormMenu.ToolTip.SetToolTip(FormMenu.PictureBoxField, My.Resources.ToolTipField0)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelFieldNumber, My.Resources.ToolTipField0)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelAttributes, My.Resources.ToolTipAttributes0)
#End Region
            ' The English block, with resources ending in 1, mirrors the German block line for
            ' line.
            Case 1
#Region "English"
                FormMenu.LabelTitle.Text = My.Resources.Welcome1
                FormMenu.LabelNewGame.Text = My.Resources.NewGame1
                FormMenu.LabelContinueGame.Text = My.Resources.ContinueGame1
                FormMenu.LabelAbout.Text = My.Resources.About1
                FormMenu.LabelExit.Text = My.Resources.Exit1
                FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode1
                FormMenu.LabelEnterBluePlayerName.Text = My.Resources.EnterPlayerNameHere1
                FormMenu.LabelEnterRedPlayerName.Text = My.Resources.EnterPlayerNameHere1
                FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer1
                FormMenu.LabelDifficultyLevel.Text = My.Resources.DifficultyLevel1 & ":"
                FormMenu.LabelFieldNumber.Text = My.Resources.Field1 & " 1/12"
                FormMenu.LabelComputerAttributes.Text = My.Resources.Attributes1
                FormMenu.LabelAttributes.Text = My.Resources.Defensive1 & vbNewLine & My.Resources.And1 & " " & My.Resources.Cautious1
                FormMenu.LabelPlay.Text = My.Resources.Play1
                FormMenu.LabelNewGameBack.Text = My.Resources.Back1
                FormMenu.LabelAboutBack.Text = My.Resources.Back1
                FormMenu.LabelSavedGames.Text = My.Resources.SavedGames1 & ":"
                FormMenu.LabelDelete.Text = My.Resources.Delete1
                FormMenu.LabelNoSavedGames.Text = My.Resources.NoSavedGames1
                FormMenu.LabelContinueGameBack.Text = My.Resources.Back1
                FormMenu.LabelAuthor.Text = My.Resources.Author1 & ":"
                FormMenu.LabelLicense.Text = My.Resources.License1 & ": Freeware"
                FormMenu.LabelProgrammingLanguage.Text = "(" & My.Resources.WrittenIn1 & " VB 2008 Express)"
                FormMenu.LabelManyThanks.Text = My.Resources.ManyThanks1
                FormMenu.LabelItalian.Text = My.Resources.ItalianTranslation1
                FormMenu.LabelFrench.Text = My.Resources.FrenchTranslation1
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelGameMode, My.Resources.ToolTipGameMode1)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel2, My.Resources.ToolTipDifficultyLevel1)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel3, My.Resources.ToolTipDifficultyLevel1)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel4, My.Resources.ToolTipDifficultyLevel1)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel5, My.Resources.ToolTipDifficultyLevel1)
                FormMenu.ToolTip.SetToolTip(FormMenu.PictureBoxField, My.Resources.ToolTipField1)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelFieldNumber, My.Resources.ToolTipField1)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelAttributes, My.Resources.ToolTipAttributes1)
#End Region
            ' The Spanish block uses resources ending in 2.
            Case 2
#Region "Español"
                FormMenu.LabelTitle.Text = My.Resources.Welcome2
                FormMenu.LabelNewGame.Text = My.Resources.NewGame2
                FormMenu.LabelContinueGame.Text = My.Resources.ContinueGame2
                FormMenu.LabelAbout.Text = My.Resources.About2
                FormMenu.LabelExit.Text = My.Resources.Exit2
                FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode2
                FormMenu.LabelEnterBluePlayerName.Text = My.Resources.EnterPlayerNameHere2
                FormMenu.LabelEnterRedPlayerName.Text = My.Resources.EnterPlayerNameHere2
                FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer2
                FormMenu.LabelDifficultyLevel.Text = My.Resources.DifficultyLevel2 & ":"
                FormMenu.LabelFieldNumber.Text = My.Resources.Field2 & " 1/12"
                FormMenu.LabelComputerAttributes.Text = My.Resources.Attributes2
                FormMenu.LabelAttributes.Text = My.Resources.Defensive2 & vbNewLine & My.Resources.And2 & " " & My.Resources.Cautious2
                FormMenu.LabelPlay.Text = My.Resources.Play2
                FormMenu.LabelNewGameBack.Text = My.Resources.Back2
                FormMenu.LabelAboutBack.Text = My.Resources.Back2
                FormMenu.LabelSavedGames.Text = My.Resources.SavedGames2 & ":"
                FormMenu.LabelDelete.Text = My.Resources.Delete2
                FormMenu.LabelNoSavedGames.Text = My.Resources.NoSavedGames2
                FormMenu.LabelContinueGameBack.Text = My.Resources.Back2
                FormMenu.LabelAuthor.Text = My.Resources.Author2 & ":"
                FormMenu.LabelLicense.Text = My.Resources.License2 & ": Freeware"
                FormMenu.LabelProgrammingLanguage.Text = "(" & My.Resources.WrittenIn2 & " VB 2008 Express)"
                FormMenu.LabelManyThanks.Text = My.Resources.ManyThanks2
                FormMenu.LabelItalian.Text = My.Resources.ItalianTranslation2
                FormMenu.LabelFrench.Text = My.Resources.FrenchTranslation2
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelGameMode, My.Resources.ToolTipGameMode2)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel2, My.Resources.ToolTipDifficultyLevel2)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel3, My.Resources.ToolTipDifficultyLevel2)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel4, My.Resources.ToolTipDifficultyLevel2)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel5, My.Resources.ToolTipDifficultyLevel2)
                FormMenu.ToolTip.SetToolTip(FormMenu.PictureBoxField, My.Resources.ToolTipField2)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelFieldNumber, My.Resources.ToolTipField2)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelAttributes, My.Resources.ToolTipAttributes2)
#End Region
            ' The French block uses resources ending in 3. Its attributes line is split with a
            ' line continuation but builds the same string shape as the other blocks.
            Case 3
#Region "Français"
                FormMenu.LabelTitle.Text = My.Resources.Welcome3
                FormMenu.LabelNewGame.Text = My.Resources.NewGame3
                FormMenu.LabelContinueGame.Text = My.Resources.ContinueGame3
                FormMenu.LabelAbout.Text = My.Resources.About3
                FormMenu.LabelExit.Text = My.Resources.Exit3
                FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode3
                FormMenu.LabelEnterBluePlayerName.Text = My.Resources.EnterPlayerNameHere3
                FormMenu.LabelEnterRedPlayerName.Text = My.Resources.EnterPlayerNameHere3
                FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer3
                FormMenu.LabelDifficultyLevel.Text = My.Resources.DifficultyLevel3 & ":"
                FormMenu.LabelFieldNumber.Text = My.Resources.Field3 & " 1/12"
                FormMenu.LabelComputerAttributes.Text = My.Resources.Attributes3
                FormMenu.LabelAttributes.Text = My.Resources.Defensive3 & vbNewLine & My.Resources.And3 & " " _
                & My.Resources.Cautious3
                FormMenu.LabelPlay.Text = My.Resources.Play3
                FormMenu.LabelNewGameBack.Text = My.Resources.Back3
                FormMenu.LabelAboutBack.Text = My.Resources.Back3
                FormMenu.LabelSavedGames.Text = My.Resources.SavedGames3 & ":"
                FormMenu.LabelDelete.Text = My.Resources.Delete3
                FormMenu.LabelNoSavedGames.Text = My.Resources.NoSavedGames3
                FormMenu.LabelContinueGameBack.Text = My.Resources.Back3
                FormMenu.LabelAuthor.Text = My.Resources.Author3 & ":"
                FormMenu.LabelLicense.Text = My.Resources.License3 & ": Freeware"
                FormMenu.LabelProgrammingLanguage.Text = "(" & My.Resources.WrittenIn3 & " VB 2008 Express)"
                FormMenu.LabelManyThanks.Text = My.Resources.ManyThanks3
                FormMenu.LabelItalian.Text = My.Resources.ItalianTranslation3
                FormMenu.LabelFrench.Text = My.Resources.FrenchTranslation3
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelGameMode, My.Resources.ToolTipGameMode3)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel2, My.Resources.ToolTipDifficultyLevel3)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel3, My.Resources.ToolTipDifficultyLevel3)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel4, My.Resources.ToolTipDifficultyLevel3)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelDifficultyLevel5, My.Resources.ToolTipDifficultyLevel3)
                FormMenu.ToolTip.SetToolTip(FormMenu.PictureBoxField, My.Resources.ToolTipField3)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelFieldNumber, My.Resources.ToolTipField3)
                FormMenu.ToolTip.SetToolTip(FormMenu.LabelAttributes, My.Resources.ToolTipAttributes3)
#End Region
        End Select
        ' These contact tooltips are not localized. They sit outside the Select, so they are set
        ' even when Language is outside 0 to 3.
        FormMenu.ToolTip.SetToolTip(FormMenu.PictureBoxWeb, "http://games.example/")
        FormMenu.ToolTip.SetToolTip(FormMenu.LabelWeb, "http://games.example/")
        FormMenu.ToolTip.SetToolTip(FormMenu.LabelMail, "mailto:author@mail.example")
        ' Runs on every menu rewrite, which includes each call from SetLanguage. It comes after
        ' the Select, so it runs after the saved-games labels have been given their localized
        ' text.
        CheckForSavedGames()
        ' Background returns at once, so the launch sound plays while the menu stays responsive.
        ' It follows SoundOn but ignores the turn check in PlaySound.
        If SoundOn = True Then
            My.Computer.Audio.Play(My.Resources.Launch, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' The parameter has no declared type, so whatever the caller passes is assigned straight to
    ''' Language with no range check.
    ''' </summary>
    Public Sub SetLanguage(ByVal l)
        ' The click uses PlaySound, which waits until the sound finishes. The file write and the
        ' menu rewrite start only after the click has played, if sound is on.
        PlaySound(My.Resources.Click)
        Language = l
        ' A relative file name places the file in the current working directory. Passing False for
        ' append means each call overwrites the file, so it holds only the latest choice.
        Dim sr As New System.IO.StreamWriter("RenmelixLanguage", False)
        ' Writes the index as plain text with no line break, for example "2" after choosing
        ' Spanish.
        sr.Write(Language)
        sr.Close()
        ' Language must be assigned before this call, because WriteMenu picks its resource set
        ' from it.
        WriteMenu()
        ' The language panel is hidden before the main menu panel is shown. By then the main menu
        ' already carries the new text.
        FormMenu.PanelLanguage.Hide()
        FormMenu.PanelMenu.Show()
    End Sub
#End Region

    ''' <summary>
    ''' Every in-game sound goes through this gate. The Sound argument is passed unchanged to
    ''' My.Computer.Audio.Play.
    ''' </summary>
    Public Sub PlaySound(ByVal Sound)
        If SoundOn = True Then
            ' The empty Then branch does the muting. In one-player mode, when it is not blue's
            ' turn, no sound plays. In two-player mode both players hear sounds. Both conditions
            ' are always evaluated because And does not short-circuit.
            If BlueTurn = False And OnePlayerMode = True Then
            Else
                ' WaitToComplete blocks the calling thread until playback ends. Code after a
                ' PlaySound call, and the UI on that thread, waits for the whole sound.
                My.Computer.Audio.Play(Sound, AudioPlayMode.WaitToComplete)
            End If
        End If
    End Sub

End Module
