' The enums of the board's paint handlers and of script's unit info.
<TestFixture>
Public Class EnumTests

    ' Raises Paint on the board's box with every cell in the given state and returns what was
    ' drawn: "bars" for the mini unit info, "blue" or "red" for a base's corner mark.
    Private Shared Function Look(Board As FormGame, Box As Integer, Code As Integer) As String
        For i = 0 To 59
            For j = 0 To 29
                script.FieldState(i, j) = Code : script.Energy(i, j) = 200 : script.Ammo(i, j) = 8
            Next
        Next
        Dim s = script.FieldSideLength, Seen As New SortedSet(Of String)
        Using Bmp As New Bitmap(s, s), g = Graphics.FromImage(Bmp)
            Raise(Board.Controls.Find("PictureBoxField" & Box, True)(0), "OnPaint", New PaintEventArgs(g, New Rectangle(0, 0, s, s)))
            For x = 0 To s - 1
                For y = 0 To s - 1
                    Dim c = Bmp.GetPixel(x, y).ToArgb()
                    If c = Color.Lime.ToArgb() Then Seen.Add("bars")
                    If c = Color.Blue.ToArgb() Then Seen.Add("blue")
                    If c = Color.Red.ToArgb() Then Seen.Add("red")
                Next
            Next
        End Using
        Return String.Join(" ", Seen)
    End Function

    <Test>
    Public Sub EnumHandlersDrawForTheSameCodesAsTheNumericOnes()
        Dim Board As New FormGame()
        script.MiniUnitInfoOn = True
        Assert.AreEqual({"bars", "blue"}, {Look(Board, 723, 1), Look(Board, 885, 3)})
        For Code = 0 To 19
            ' Box 723 tests the codes as numbers, 885 also draws a corner mark by numbers.
            Dim Bars = Look(Board, 723, Code), Mark = Look(Board, 885, Code)
            For Each Box In {2, 151, 327, 745, 899, 921, 943, 1009, 1031, 1361, 1405, 1669}
                Assert.AreEqual(Bars, Look(Board, Box, Code), "box " & Box & ", state " & Code)
            Next
            For Each Box In {886, 1800}
                Assert.AreEqual(Mark, Look(Board, Box, Code), "box " & Box & ", state " & Code)
            Next
        Next
        Board.Dispose()
    End Sub

    <Test>
    Public Sub UnitInfoNamesTheUnitOfEachClassInEachLanguage()
        script.SetObjects()
        script.FieldState(3, 4) = 1
        Dim Info = Global.Renmelix.My.MyProject.Forms.FormUnitInfo
        For uc = 0 To 6
            For l = 0 To 3
                script.UnitClass(3, 4) = uc : script.Language = l
                Info.LabelUnitName.Text = ""
                script.ShowUnitInfo(3, 4)
                Dim Name = "UnitClass" & {"FA", "MA", "SA", "FD", "MD", "RD", "T"}(uc) & l
                Assert.AreEqual(Global.Renmelix.My.Resources.ResourceManager.GetString(Name), Info.LabelUnitName.Text, Name)
            Next
        Next
        Info.Hide()
    End Sub
End Class
