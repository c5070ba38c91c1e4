' Stores a match in a numbered slot file named RenmelixGame plus GameNumber and restores it. It
' also deletes slots from the menu and maps base cells to base indexes. SaveGame writes a header
' line, then a single line of semicolon-separated values: resources, the 60 by 30 board at four
' values per cell, destruction counts, difficulty, computer attributes and base attributes.
' LoadAndSetValues reads these back by fixed position, so any change to the layout must be made in
' both routines.
Partial Module script
    Public Sub SaveGame()
        ' False overwrites any earlier save in this slot rather than appending to it.
        Dim objWriter As New System.IO.StreamWriter("RenmelixGame" & GameNumber, False)
        objWriter.Write(Now.ToLongDateString & ", " & Now.ToShortTimeString)
        objWriter.Write(";" & BluePlayerName)
        objWriter.Write(";" & RedPlayerName)
        ' WriteLine ends the header line. Everything after it goes on the second line, with each
        ' value preceded by ";", so the loader finds an empty field first.
        objWriter.WriteLine(";" & GameRound)
        For Base As Integer = 0 To 7
            objWriter.Write(";" & Resources(Base))
        Next
        ' The board is saved column by column with four values per cell, and the loader computes
        ' each field position from this exact order.
        For Col As Integer = 0 To 59
            For Row As Integer = 0 To 29
                objWriter.Write(";" & FieldState(Col, Row))
                objWriter.Write(";" & UnitClass(Col, Row))
                objWriter.Write(";" & Energy(Col, Row))
                objWriter.Write(";" & Ammo(Col, Row))
            Next
        Next
        ' These follow the 7200 board values. One empty field, 8 resources and 7200 board values
        ' put BlueDestroyed at field 7209, so the base attributes land at 7213 to 7220.
        objWriter.Write(";" & BlueDestroyed)
        objWriter.Write(";" & RedDestroyed)
        objWriter.Write(";" & DifficultyLevel)
        objWriter.Write(";" & ComputerAttributes)
        For CoBase As Integer = 0 To 7
            objWriter.Write(";" & BaseAttribute(CoBase))
        Next
        objWriter.Close()
    End Sub
    ''' <summary>
    ''' Continues the match saved in slot GameNumber. SaveGame runs as the turn passes from red to
    ''' blue, so the match goes on at the saved round with blue to move.
    ''' </summary>
    Public Sub LoadAndSetValues()
        Dim Header() As String
        Dim Values() As String
        ' The first line holds date, names and round; the second holds all other values in the
        ' order SaveGame writes them, after a leading ";" that makes Values(0) empty.
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser("RenmelixGame" & GameNumber)
            MyReader.SetDelimiters(";")
            Header = MyReader.ReadFields()
            Values = MyReader.ReadFields()
        End Using

        ' SetValues shows these, so they are set before it runs.
        BluePlayerName = Header(1)
        RedPlayerName = Header(2)
        DifficultyLevel = Values(7211)
        ComputerAttributes = Values(7212)
        ' SetValues clears the match and shows a new one for FieldNumber; the saved values then
        ' replace its board, resources and round.
        SetValues()

        GameRound = Header(3)
        For Base As Integer = 0 To 7
            Resources(Base) = Values(1 + Base)
            BaseAttribute(Base) = Values(7213 + Base)
        Next
        For Col As Integer = 0 To 59
            For Row As Integer = 0 To 29
                ' Example: Col 1, Row 2 gives (30+2)*4 = 128, so this cell's four fields are 137
                ' to 140. The last cell, Col 59 Row 29, ends at field 7208.
                FieldState(Col, Row) = Values(9 + (Col * 30 + Row) * 4)
                UnitClass(Col, Row) = Values(10 + (Col * 30 + Row) * 4)
                Energy(Col, Row) = Values(11 + (Col * 30 + Row) * 4)
                Ammo(Col, Row) = Values(12 + (Col * 30 + Row) * 4)
                ' SetValues gave the new map's blue bases an action. CheckForActions below sets
                ' only blue's cells, so a saved red cell there would keep it without this.
                ActionsLeft(Col, Row) = 0
            Next
        Next
        BlueDestroyed = Values(7209)
        RedDestroyed = Values(7210)

        ' Language values 0 to 3 pick the matching resource string; any other value leaves the
        ' round label unchanged.
        Select Case Language
            Case 0 : FormGame.LabelRound.Text = My.Resources.Round0 & " " & GameRound
            Case 1 : FormGame.LabelRound.Text = My.Resources.Round1 & " " & GameRound
            Case 2 : FormGame.LabelRound.Text = My.Resources.Round2 & " " & GameRound
            Case 3 : FormGame.LabelRound.Text = My.Resources.Round3 & " " & GameRound
        End Select
        RefreshStatus()
        CheckForActions()
        DrawGameField()
    End Sub
    Public Sub LoadGame(ByVal SavedGameNumber)
        ' GameNumber is set first because LoadAndSetValues builds its file name from it.
        GameNumber = SavedGameNumber

        PlaySound(My.Resources.ClickTriple)

        FormMenu.PanelContinueGame.Hide()

        Select Case Language
            Case 0
                FormMenu.LabelTitle.Text = My.Resources.PleaseWait0
            Case 1
                FormMenu.LabelTitle.Text = My.Resources.PleaseWait1
            Case 2
                FormMenu.LabelTitle.Text = My.Resources.PleaseWait2
            Case 3
                FormMenu.LabelTitle.Text = My.Resources.PleaseWait3
        End Select
        FormMenu.PanelWait.SetBounds(375, 225, 400, 250)

        Select Case Language
            Case 0
                FormMenu.LabelCreatingField.Text = My.Resources.LoadingAndCreating0
            Case 1
                FormMenu.LabelCreatingField.Text = My.Resources.LoadingAndCreating1
            Case 2
                FormMenu.LabelCreatingField.Text = My.Resources.LoadingAndCreating2
            Case 3
                FormMenu.LabelCreatingField.Text = My.Resources.LoadingAndCreating3
        End Select
        FormMenu.PanelWait.Show()
        ' No file is read here. The routine only switches the menu to its wait state and starts
        ' the timer.
        FormMenu.TimerDelay.Enabled = True
    End Sub
    Public Sub DeleteGame(ByVal SavedGameNumber)
        PlaySound(My.Resources.Delete)

        ' My.Computer.FileSystem.DeleteFile throws if the slot file is missing, and then no label
        ' is hidden.
        My.Computer.FileSystem.DeleteFile("RenmelixGame" & SavedGameNumber)
        ' Slot numbers 1 to 4 each have their own pair of labels. Any other number deletes the
        ' file but hides nothing.
        Select Case SavedGameNumber
            Case 1
                FormMenu.LabelSavedGame1.Hide()
                FormMenu.LabelDeleteGame1.Hide()
            Case 2
                FormMenu.LabelSavedGame2.Hide()
                FormMenu.LabelDeleteGame2.Hide()
            Case 3
                FormMenu.LabelSavedGame3.Hide()
                FormMenu.LabelDeleteGame3.Hide()
            Case 4
                FormMenu.LabelSavedGame4.Hide()
                FormMenu.LabelDeleteGame4.Hide()
        End Select
        ' The menu switches to its no-saved-games state only when none of the four slot files
        ' remains.
        If My.Computer.FileSystem.FileExists("RenmelixGame1") = False And My.Computer.FileSystem.FileExists("RenmelixGame2") = False And My.Computer.FileSystem.FileExists("RenmelixGame3") = False And My.Computer.FileSystem.FileExists("RenmelixGame4") = False Then
            FormMenu.LabelNoSavedGames.Show()
            FormMenu.LabelSavedGames.Hide()
            FormMenu.LabelDelete.Hide()
        End If

        CheckForSavedGames()
    End Sub
    ''' <summary>
    ''' Bases sit on columns 7, 22, 37 and 52 and rows 7 and 22. Indexes run column by column, so
    ''' "37/22" gives 5, matching the 0 to 7 indexes of Resources and BaseAttribute. Any other cell
    ''' returns Nothing.
    ''' </summary>
    Public Function GetBaseNumber(ByVal Col, ByVal Row)
        Select Case Col & "/" & Row
            Case "7/7"
                Return 0
            Case "7/22"
                Return 1
            Case "22/7"
                Return 2
            Case "22/22"
                Return 3
            Case "37/7"
                Return 4
            Case "37/22"
                Return 5
            Case "52/7"
                Return 6
            Case "52/22"
                Return 7
            Case Else
                Return Nothing
        End Select
    End Function
End Module
