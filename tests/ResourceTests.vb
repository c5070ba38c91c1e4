' The texts, pictures and sounds that the program and its forms read from resources.
<TestFixture>
Public Class ResourceTests

    <Test>
    Public Sub ChoosingALanguageWritesTheMenuInIt()
        script.SoundOn = False
        Dim Menu = Global.Renmelix.My.MyProject.Forms.FormMenu
        Menu.Show()
        Dim Labels = Function() {Menu.LabelNewGame.Text, Menu.LabelContinueGame.Text, Menu.LabelExit.Text, Menu.LabelDifficultyLevel.Text}
        Click(Menu.LabelEnglish)
        Assert.AreEqual({"NEW GAME", "CONTINUE GAME", "EXIT", "Difficulty level:"}, Labels())
        Click(Menu.LabelDeutsch)
        Assert.AreEqual({"NEUES SPIEL", "SPIEL FORTSETZEN", "BEENDEN", "Schwierigkeit:"}, Labels())
    End Sub

End Class
