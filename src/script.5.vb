' Fills a modal status dialog that compares the blue and red sides, and sets up the main menu
' according to which of four saved-game slots hold data. ShowStatus reads module-level counters
' that must already be up to date before it is called. It writes them to labels, turns each
' blue/red pair into blue's share of the total, and places and sizes one marker picture box per
' row from that share before showing the dialog. CheckForSavedGames reads the first line of each
' slot file into shared date and header variables. It then shows, hides and positions the menu
' labels depending on how many headers ended up set.
Imports System.IO
Imports System.Media
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports Microsoft.VisualBasic.FileIO

Partial Module script

    ''' <summary>
    ''' Copies the raw values to the dialog, derives a balance share per category, draws the
    ''' markers, and only then opens the dialog, so every label and marker is set before it becomes
    ''' visible.
    ''' </summary>
    Public Sub ShowStatus()
        FormStatus.LabelBlueBases.Text = NumberOfBlueBases
        FormStatus.LabelRedBases.Text = NumberOfRedBases
        FormStatus.LabelBlueResources.Text = NumberOfBlueResources
        FormStatus.LabelRedResources.Text = NumberOfRedResources
        FormStatus.LabelBlueSupplyRate.Text = BlueResourceIncrease
        FormStatus.LabelRedSupplyRate.Text = RedResourceIncrease
        ' Both operands are numbers, so this adds them before the sum is turned into label text.
        ' Blue with 4 attackers and 2 defenders shows 6.
        FormStatus.LabelBlueUnits.Text = NumberOfBlueAttackers + NumberOfBlueDefenders
        FormStatus.LabelRedUnits.Text = NumberOfRedAttackers + NumberOfRedDefenders
        ' The & operator joins the two counts as text, so 4 attackers and 2 defenders shows as
        ' "4/2" rather than a sum.
        FormStatus.LabelBlueAttackersDefenders.Text = NumberOfBlueAttackers & "/" & NumberOfBlueDefenders
        FormStatus.LabelRedAttackersDefenders.Text = NumberOfRedAttackers & "/" & NumberOfRedDefenders
        FormStatus.LabelBlueOffensivePotential.Text = BlueOffensivePotential
        FormStatus.LabelRedOffensivePotential.Text = RedOffensivePotential
        FormStatus.LabelBlueDefensivePotential.Text = BlueDefensivePotential
        FormStatus.LabelRedDefensivePotential.Text = RedDefensivePotential
        FormStatus.LabelBlueMobility.Text = BlueMobility
        FormStatus.LabelRedMobility.Text = RedMobility
        FormStatus.LabelBlueEnergy.Text = BlueEnergy
        FormStatus.LabelRedEnergy.Text = RedEnergy
        FormStatus.LabelBlueAdvantage.Text = BlueAdvantage
        FormStatus.LabelRedAdvantage.Text = RedAdvantage

        ' Every share starts at 0.5, which is the balanced value. A category whose blue and red
        ' values add up to zero keeps 0.5, so its marker is drawn with no size.
        Dim AdvantageBases, AdvantageResources, AdvantageSupplyRate, AdvantageFields, AdvantageUnits, AdvantageOffensivePotential, AdvantageDefensivePotential, AdvantageMobility, AdvantageEnergy, Advantage As Single
        AdvantageBases = 0.5
        AdvantageResources = 0.5
        AdvantageSupplyRate = 0.5
        AdvantageFields = 0.5
        AdvantageUnits = 0.5
        AdvantageOffensivePotential = 0.5
        AdvantageDefensivePotential = 0.5
        AdvantageMobility = 0.5
        AdvantageEnergy = 0.5
        Advantage = 0.5

        'Berechnung:
        If NumberOfBlueBases + NumberOfRedBases > 0 Then : AdvantageBases = NumberOfBlueBases / (NumberOfBlueBases + NumberOfRedBases) : End If
        ' Each share is blue's value divided by the combined value, which gives a number from 0
        ' (all red) to 1 (all blue) for non-negative inputs. For example, 3 blue bases against 1
        ' red gives 3 / 4 = 0.75. The "> 0" test skips the division when both sides are zero.
        If NumberOfBlueResources + NumberOfRedResources > 0 Then : AdvantageResources = NumberOfBlueResources / (NumberOfBlueResources + NumberOfRedResources) : End If
        If BlueResourceIncrease + RedResourceIncrease > 0 Then : AdvantageSupplyRate = BlueResourceIncrease / (BlueResourceIncrease + RedResourceIncrease) : End If
        If NumberOfBlueFields + NumberOfRedFields > 0 Then : AdvantageFields = NumberOfBlueFields / (NumberOfBlueFields + NumberOfRedFields) : End If
        ' Units are the attackers and defenders of one side added together, so the share compares
        ' whole armies. For example, 6 blue units against 2 red gives 0.75.
        If NumberOfBlueAttackers + NumberOfBlueDefenders + NumberOfRedAttackers + NumberOfRedDefenders > 0 Then : AdvantageUnits = (NumberOfBlueAttackers + NumberOfBlueDefenders) / (NumberOfBlueAttackers + NumberOfBlueDefenders + NumberOfRedAttackers + NumberOfRedDefenders) : End If
        If BlueOffensivePotential + RedOffensivePotential > 0 Then : AdvantageOffensivePotential = BlueOffensivePotential / (BlueOffensivePotential + RedOffensivePotential) : End If
        If BlueDefensivePotential + RedDefensivePotential > 0 Then : AdvantageDefensivePotential = BlueDefensivePotential / (BlueDefensivePotential + RedDefensivePotential) : End If
        If BlueMobility + RedMobility > 0 Then : AdvantageMobility = BlueMobility / (BlueMobility + RedMobility) : End If
        If BlueEnergy + RedEnergy > 0 Then : AdvantageEnergy = BlueEnergy / (BlueEnergy + RedEnergy) : End If
        ' Unlike the other categories, this test only excludes a zero sum. A negative combined
        ' advantage is still divided, and the resulting share is not limited to the 0–1 range.
        If BlueAdvantage + RedAdvantage <> 0 Then : Advantage = BlueAdvantage / (BlueAdvantage + RedAdvantage) : End If

        'Ausgabe:
        FormStatus.PictureBoxAdvantageBases.SetBounds(((1 - AdvantageBases) * 120 + 120 + (40 - Math.Abs(0.5 - AdvantageBases) * 100) / 2) * sf, 34 * sf, Math.Abs(0.5 - AdvantageBases) * 100 * sf, Math.Abs(0.5 - AdvantageBases) * 16 * sf)
        ' Same formula as the row above. Only the vertical position differs, which keeps each
        ' marker on its own row.
        FormStatus.PictureBoxAdvantageResources.SetBounds(((1 - AdvantageResources) * 120 + 120 + (40 - Math.Abs(0.5 - AdvantageResources) * 100) / 2) * sf, 71 * sf, Math.Abs(0.5 - AdvantageResources) * 100 * sf, Math.Abs(0.5 - AdvantageResources) * 16 * sf)
        FormStatus.PictureBoxAdvantageSupplyRate.SetBounds(((1 - AdvantageSupplyRate) * 120 + 120 + (40 - Math.Abs(0.5 - AdvantageSupplyRate) * 100) / 2) * sf, 108 * sf, Math.Abs(0.5 - AdvantageSupplyRate) * 100 * sf, Math.Abs(0.5 - AdvantageSupplyRate) * 16 * sf)
        FormStatus.PictureBoxAdvantageUnits.SetBounds(((1 - AdvantageUnits) * 120 + 120 + (40 - Math.Abs(0.5 - AdvantageUnits) * 100) / 2) * sf, 150 * sf, Math.Abs(0.5 - AdvantageUnits) * 100 * sf, Math.Abs(0.5 - AdvantageUnits) * 16 * sf)
        FormStatus.PictureBoxAdvantageOffensivePotential.SetBounds(((1 - AdvantageOffensivePotential) * 120 + 120 + (40 - Math.Abs(0.5 - AdvantageOffensivePotential) * 100) / 2) * sf, 229 * sf, Math.Abs(0.5 - AdvantageOffensivePotential) * 100 * sf, Math.Abs(0.5 - AdvantageOffensivePotential) * 16 * sf)
        FormStatus.PictureBoxAdvantageDefensivePotential.SetBounds(((1 - AdvantageDefensivePotential) * 120 + 120 + (40 - Math.Abs(0.5 - AdvantageDefensivePotential) * 100) / 2) * sf, 266 * sf, Math.Abs(0.5 - AdvantageDefensivePotential) * 100 * sf, Math.Abs(0.5 - AdvantageDefensivePotential) * 16 * sf)
        FormStatus.PictureBoxAdvantageMobility.SetBounds(((1 - AdvantageMobility) * 120 + 120 + (40 - Math.Abs(0.5 - AdvantageMobility) * 100) / 2) * sf, 303 * sf, Math.Abs(0.5 - AdvantageMobility) * 100 * sf, Math.Abs(0.5 - AdvantageMobility) * 16 * sf)
        FormStatus.PictureBoxAdvantageEnergy.SetBounds(((1 - AdvantageEnergy) * 120 + 120 + (40 - Math.Abs(0.5 - AdvantageEnergy) * 100) / 2) * sf, 340 * sf, Math.Abs(0.5 - AdvantageEnergy) * 100 * sf, Math.Abs(0.5 - AdvantageEnergy) * 16 * sf)
        ' The overall advantage marker uses the same geometry. Because its share can fall outside
        ' 0–1, its width and offset can exceed those of the other rows.
        FormStatus.PictureBoxAdvantage.SetBounds(((1 - Advantage) * 120 + 120 + (40 - Math.Abs(0.5 - Advantage) * 100) / 2) * sf, 382 * sf, Math.Abs(0.5 - Advantage) * 100 * sf, Math.Abs(0.5 - Advantage) * 16 * sf)

        ' The click sound plays before the dialog opens. ShowDialog is modal, so this method does
        ' not return until the status form is closed.
        PlaySound(My.Resources.Click)
        FormStatus.ShowDialog()
    End Sub
    ''' <summary>
    ''' Handles the slot files RenmelixGame1 to RenmelixGame4 in four identical blocks, each writing
    ''' its own SavedGameNDate and SavedGameNHeader. The menu layout at the end depends on the
    ''' headers that all four blocks leave behind, so the blocks must run first.
    ''' </summary>
    Public Sub CheckForSavedGames()
        Dim linearray() As String
        Dim currentField As String
        Dim FieldNumber As Int32

        Try
            ' The file name has no directory, so it is resolved against the process's current
            ' working directory. The parser is disposed by Using even when parsing throws.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser("RenmelixGame1")
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(";")
                ' LineNumber reports the number of the next line to be read. It becomes 2 once the
                ' first line has been read, so only the first line of the file is parsed and the
                ' rest of the file is ignored.
                Do Until MyReader.LineNumber = 2 'nächste Zeile lesen
                    Try
                        ' ReadFields splits the line at semicolons. The fields "X;Y;Z;7" give date
                        ' "X" and header "Y vs Z (" followed by the round word, a space, "7" and
                        ' ")".
                        linearray = MyReader.ReadFields()
                        FieldNumber = 0 'Spalten-Nummer zurücksetzen
                        For Each currentField In linearray 'lies Felder in Zeile
                            FieldNumber = FieldNumber + 1
                            ' Only the first four fields are used, and any further fields are
                            ' ignored. A line with fewer fields leaves the later parts unset by
                            ' this pass. For example, a single field updates the date while the
                            ' header keeps whatever value it had before.
                            Select Case FieldNumber 'markiere die Daten, die für die Statusmeldung gebraucht werden in Feld #
                                Case 1
                                    SavedGame1Date = currentField

                                Case 2
                                    SavedGame1Header = currentField
                                Case 3
                                    SavedGame1Header = SavedGame1Header & " vs " & currentField
                                Case 4
                                    ' Picks the word placed before the round number according to
                                    ' Language. A Language value outside 0–3 adds nothing, so the
                                    ' header ends after the " vs " part.
                                    Select Case Language
                                        Case 0 'erstelle einen Text, der im Bildschirm für laufende Spiele angezeigt wird
                                            SavedGame1Header = SavedGame1Header & " (" & My.Resources.Round0 & " " & currentField & ")"
                                        Case 1
                                            SavedGame1Header = SavedGame1Header & " (" & My.Resources.Round1 & " " & currentField & ")"
                                        Case 2
                                            SavedGame1Header = SavedGame1Header & " (" & My.Resources.Round2 & " " & currentField & ")"
                                        Case 3
                                            SavedGame1Header = SavedGame1Header & " (" & My.Resources.Round3 & " " & currentField & ")"

                                    End Select
                            End Select

                        Next

                    Catch ex As FileIO.MalformedLineException
                        ' A malformed line is reported in a message box and the loop carries on to
                        ' the next read instead of aborting the whole slot.
                        MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                    End Try
                Loop
            End Using
        Catch ex As FileNotFoundException
            SavedGame1Date = Nothing
            SavedGame1Header = Nothing
        End Try

        Try
            ' Slot 2 uses exactly the same parsing rules as slot 1, writing into the SavedGame2
            ' variables.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser("RenmelixGame2")
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(";")
                Do Until MyReader.LineNumber = 2 'nächste Zeile lesen
                    Try
                        linearray = MyReader.ReadFields()
                        FieldNumber = 0 'Spalten-Nummer zurücksetzen
                        For Each currentField In linearray 'lies Felder in Zeile
                            FieldNumber = FieldNumber + 1
                            Select Case FieldNumber 'markiere die Daten, die für die Statusmeldung gebraucht werden in Feld #
                                Case 1
                                    SavedGame2Date = currentField

                                Case 2
                                    SavedGame2Header = currentField
                                Case 3
                                    SavedGame2Header = SavedGame2Header & " vs " & currentField
                                Case 4
                                    Select Case Language
                                        Case 0
                                            SavedGame2Header = SavedGame2Header & " (" & My.Resources.Round0 & " " & currentField & ")"
                                        Case 1
                                            SavedGame2Header = SavedGame2Header & " (" & My.Resources.Round1 & " " & currentField & ")"
                                        Case 2
                                            SavedGame2Header = SavedGame2Header & " (" & My.Resources.Round2 & " " & currentField & ")"
                                        Case 3
                                            SavedGame2Header = SavedGame2Header & " (" & My.Resources.Round3 & " " & currentField & ")"
                                    End Select
                            End Select

                        Next

                    Catch ex As FileIO.MalformedLineException
                        MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                    End Try
                Loop
            End Using
        Catch ex As FileNotFoundException
            SavedGame2Date = Nothing
            SavedGame2Header = Nothing
        End Try

        Try
            ' Slot 3 follows the same parsing rules, writing into the SavedGame3 variables.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser("RenmelixGame3")
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(";")
                Do Until MyReader.LineNumber = 2 'nächste Zeile lesen
                    Try
                        linearray = MyReader.ReadFields()
                        FieldNumber = 0 'Spalten-Nummer zurücksetzen
                        For Each currentField In linearray 'lies Felder in Zeile
                            FieldNumber = FieldNumber + 1
                            Select Case FieldNumber 'markiere die Daten, die für die Statusmeldung gebraucht werden in Feld #
                                Case 1
                                    SavedGame3Date = currentField

                                Case 2
                                    SavedGame3Header = currentField
                                Case 3
                                    SavedGame3Header = SavedGame3Header & " vs " & currentField
                                Case 4
                                    Select Case Language
                                        Case 0
                                            SavedGame3Header = SavedGame3Header & " (" & My.Resources.Round0 & " " & currentField & ")"
                                        Case 1
                                            SavedGame3Header = SavedGame3Header & " (" & My.Resources.Round1 & " " & currentField & ")"
                                        Case 2
                                            SavedGame3Header = SavedGame3Header & " (" & My.Resources.Round2 & " " & currentField & ")"
                                        Case 3
                                            SavedGame3Header = SavedGame3Header & " (" & My.Resources.Round3 & " " & currentField & ")"
                                    End Select
                            End Select

                        Next

                    Catch ex As FileIO.MalformedLineException
                        MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                    End Try
                Loop
            End Using
        Catch ex As FileNotFoundException
            SavedGame3Date = Nothing
            SavedGame3Header = Nothing
        End Try

        Try
            ' Slot 4 follows the same parsing rules, writing into the SavedGame4 variables.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser("RenmelixGame4")
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(";")
                Do Until MyReader.LineNumber = 2 'nächste Zeile lesen
                    Try
                        linearray = MyReader.ReadFields()
                        FieldNumber = 0 'Spalten-Nummer zurücksetzen
                        For Each currentField In linearray 'lies Felder in Zeile
                            FieldNumber = FieldNumber + 1
                            Select Case FieldNumber 'markiere die Daten, die für die Statusmeldung gebraucht werden in Feld #
                                Case 1
                                    SavedGame4Date = currentField

                                Case 2
                                    SavedGame4Header = currentField
                                Case 3
                                    SavedGame4Header = SavedGame4Header & " vs " & currentField
                                Case 4
                                    Select Case Language
                                        Case 0
                                            SavedGame4Header = SavedGame4Header & " (" & My.Resources.Round0 & " " & currentField & ")"
                                        Case 1
                                            SavedGame4Header = SavedGame4Header & " (" & My.Resources.Round1 & " " & currentField & ")"
                                        Case 2
                                            SavedGame4Header = SavedGame4Header & " (" & My.Resources.Round2 & " " & currentField & ")"
                                        Case 3
                                            SavedGame4Header = SavedGame4Header & " (" & My.Resources.Round3 & " " & currentField & ")"
                                    End Select
                            End Select

                        Next

                    Catch ex As FileIO.MalformedLineException
                        MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                    End Try
                Loop
            End Using
        Catch ex As FileNotFoundException
            SavedGame4Date = Nothing
            SavedGame4Header = Nothing
        End Try

        ' In Visual Basic, comparing a String with Nothing treats Nothing as an empty string, so
        ' an empty header counts the same as a missing one. With no slot in use, only New Game is
        ' offered, and the three visible labels are spaced 73 pixels apart.
        If SavedGame1Header = Nothing And SavedGame2Header = Nothing And SavedGame3Header = Nothing And SavedGame4Header = Nothing Then 'falls keine Spielstände vorhanden sind prüfe, welche Schaltfäche gar nicht angezeigt werden kann
            FormMenu.LabelNewGame.Show()
            FormMenu.LabelContinueGame.Hide()
            FormMenu.LabelNewGame.SetBounds(10, 32, 380, 40)
            FormMenu.LabelAbout.SetBounds(10, 105, 380, 40)
            FormMenu.LabelExit.SetBounds(10, 178, 380, 40)
        ElseIf SavedGame1Header <> Nothing And SavedGame2Header <> Nothing And SavedGame3Header <> Nothing And SavedGame4Header <> Nothing Then
            FormMenu.LabelNewGame.Hide()
            FormMenu.LabelContinueGame.Show()
            FormMenu.LabelContinueGame.SetBounds(10, 32, 380, 40)
            FormMenu.LabelAbout.SetBounds(10, 105, 380, 40)
            FormMenu.LabelExit.SetBounds(10, 178, 380, 40)
        Else
            FormMenu.LabelNewGame.Show()
            FormMenu.LabelContinueGame.Show()
            FormMenu.LabelNewGame.SetBounds(10, 18, 380, 40)
            FormMenu.LabelContinueGame.SetBounds(10, 76, 380, 40)
            FormMenu.LabelAbout.SetBounds(10, 134, 380, 40)
            FormMenu.LabelExit.SetBounds(10, 192, 380, 40)
        End If
    End Sub


End Module
