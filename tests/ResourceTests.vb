' Issue 3: the texts, pictures and sounds that the program and its forms read from resources.
<TestFixture>
Public Class ResourceTests

    <Test>
    Public Sub ChoosingALanguageWritesTheMenuInIt()
        script.SoundOn = False
        Dim Menu = Global.Renmelix.My.MyProject.Forms.FormMenu
        Menu.Show()
        Dim Labels = Function() {Menu.LabelNewGame.Text, Menu.LabelContinueGame.Text, Menu.LabelExit.Text, Menu.LabelDifficultyLevel.Text}
        Dim Click = Sub(l As Label) GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l, {EventArgs.Empty})
        Click(Menu.LabelEnglish)
        Assert.AreEqual({"NEW GAME", "CONTINUE GAME", "EXIT", "Difficulty level:"}, Labels())
        Click(Menu.LabelDeutsch)
        Assert.AreEqual({"NEUES SPIEL", "SPIEL FORTSETZEN", "BEENDEN", "Schwierigkeit:"}, Labels())
    End Sub

    ''' <summary>A name that no .resx holds answers Nothing, or the form's designer throws.</summary>
    <Test>
    Public Sub EveryNameTheCodeReadsIsThere()
        For Each p In GetType(Global.Renmelix.My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
            If p.PropertyType IsNot GetType(Globalization.CultureInfo) Then Assert.IsNotNull(p.GetValue(Nothing), p.Name)
        Next
        For Each f As Form In {New FormMenu, New FormGame, New FormStatus, New FormUnitInfo, New FormBaseInfo}
            Assert.IsNotNull(f.Icon, f.Name)
            f.Dispose()
        Next
    End Sub

End Class
