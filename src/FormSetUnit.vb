''' <summary>
''' Offers the seven unit classes as labels in the current language; a click on one hands its class
''' number straight to script.SetUnit, and the form keeps no state of its own. The click handlers do
''' not close the form themselves, so whether a choice closes the dialog rests on SetUnit; the tests
''' show a bought class closing it and a grey one leaving it open. The close box and Escape share
''' one path, which plays a sound and closes without calling SetUnit. Paint frames the whole client
''' area with a one-pixel black border.
''' </summary>
Public Class FormSetUnit
    ''' <summary>
    ''' Layout on the designer's 200-unit grid times sf2, the scale ShowSetUnitDialog sizes the form
    ''' with; the captions are the unit class names in the current language.
    ''' </summary>
    Private Sub FormSetUnit_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The rows step 25 units from 22, each 24 high, so the last label (172 + 24 = 196) ends
        ' inside the 200-unit form and leaves the top strip for the close box.
        LabelUnitClassFA.SetBounds(10 * sf2, 22 * sf2, 165 * sf2, 24 * sf2) : LabelUnitClassFA.Font = New Font("Arial Black", 8 * sf2, LabelUnitClassFA.Font.Style)
        LabelUnitClassMA.SetBounds(10 * sf2, 47 * sf2, 165 * sf2, 24 * sf2) : LabelUnitClassMA.Font = New Font("Arial Black", 8 * sf2, LabelUnitClassMA.Font.Style)
        LabelUnitClassSA.SetBounds(10 * sf2, 72 * sf2, 165 * sf2, 24 * sf2) : LabelUnitClassSA.Font = New Font("Arial Black", 8 * sf2, LabelUnitClassSA.Font.Style)
        LabelUnitClassFD.SetBounds(10 * sf2, 97 * sf2, 165 * sf2, 24 * sf2) : LabelUnitClassFD.Font = New Font("Arial Black", 8 * sf2, LabelUnitClassFD.Font.Style)
        LabelUnitClassMD.SetBounds(10 * sf2, 122 * sf2, 165 * sf2, 24 * sf2) : LabelUnitClassMD.Font = New Font("Arial Black", 8 * sf2, LabelUnitClassMD.Font.Style)
        LabelUnitClassRD.SetBounds(10 * sf2, 147 * sf2, 165 * sf2, 24 * sf2) : LabelUnitClassRD.Font = New Font("Arial Black", 8 * sf2, LabelUnitClassRD.Font.Style)
        LabelUnitClassT.SetBounds(10 * sf2, 172 * sf2, 165 * sf2, 24 * sf2) : LabelUnitClassT.Font = New Font("Arial Black", 8 * sf2, LabelUnitClassT.Font.Style)
        ' The close box sits top right: 180 + 15 = 195, five units short of the right edge.
        PictureBoxClose.SetBounds(180 * sf2, 4 * sf2, 15 * sf2, 15 * sf2)

        ' Only languages 0 to 3 are handled, as in FormStatus.
        Select Case script.Language
            ' Each case picks the resources whose name ends in the language number, for example
            ' UnitClassMD1 for English.
            Case 0
                LabelUnitClassFA.Text = My.Resources.UnitClassFA0
                LabelUnitClassMA.Text = My.Resources.UnitClassMA0
                LabelUnitClassSA.Text = My.Resources.UnitClassSA0
                LabelUnitClassFD.Text = My.Resources.UnitClassFD0
                LabelUnitClassMD.Text = My.Resources.UnitClassMD0
                LabelUnitClassRD.Text = My.Resources.UnitClassRD0
                LabelUnitClassT.Text = My.Resources.UnitClassT0
            Case 1
                LabelUnitClassFA.Text = My.Resources.UnitClassFA1
                LabelUnitClassMA.Text = My.Resources.UnitClassMA1
                LabelUnitClassSA.Text = My.Resources.UnitClassSA1
                LabelUnitClassFD.Text = My.Resources.UnitClassFD1
                LabelUnitClassMD.Text = My.Resources.UnitClassMD1
                LabelUnitClassRD.Text = My.Resources.UnitClassRD1
                LabelUnitClassT.Text = My.Resources.UnitClassT1
            Case 2
                LabelUnitClassFA.Text = My.Resources.UnitClassFA2
                LabelUnitClassMA.Text = My.Resources.UnitClassMA2
                LabelUnitClassSA.Text = My.Resources.UnitClassSA2
                LabelUnitClassFD.Text = My.Resources.UnitClassFD2
                LabelUnitClassMD.Text = My.Resources.UnitClassMD2
                LabelUnitClassRD.Text = My.Resources.UnitClassRD2
                LabelUnitClassT.Text = My.Resources.UnitClassT2
            Case 3
                LabelUnitClassFA.Text = My.Resources.UnitClassFA3
                LabelUnitClassMA.Text = My.Resources.UnitClassMA3
                LabelUnitClassSA.Text = My.Resources.UnitClassSA3
                LabelUnitClassFD.Text = My.Resources.UnitClassFD3
                LabelUnitClassMD.Text = My.Resources.UnitClassMD3
                LabelUnitClassRD.Text = My.Resources.UnitClassRD3
                LabelUnitClassT.Text = My.Resources.UnitClassT3
        End Select
    End Sub

    ''' <summary>
    ''' The class numbers follow UnitCosts and SetUnit: attackers 0 to 2, defenders 3 to 5,
    ''' transporter 6. SetUnit checks the cost itself, so a grey class only gives the error sound.
    ''' </summary>
    Private Sub LabelUnitClassFA_Click(sender As Object, e As System.EventArgs) Handles LabelUnitClassFA.Click
        ' Worked case from the tests: with resources at 1000, choosing the motorized defender
        ' passes 4, and the base cell becomes 5 (blue defender on base) with class 4 and resources
        ' 1000 - UnitCosts(4).
        script.SetUnit(0)
    End Sub
    Private Sub LabelUnitClassMA_Click(sender As Object, e As System.EventArgs) Handles LabelUnitClassMA.Click
        script.SetUnit(1)
    End Sub
    Private Sub LabelUnitClassSA_Click(sender As Object, e As System.EventArgs) Handles LabelUnitClassSA.Click
        script.SetUnit(2)
    End Sub
    Private Sub LabelUnitClassFD_Click(sender As Object, e As System.EventArgs) Handles LabelUnitClassFD.Click
        script.SetUnit(3)
    End Sub
    Private Sub LabelUnitClassMD_Click(sender As Object, e As System.EventArgs) Handles LabelUnitClassMD.Click
        script.SetUnit(4)
    End Sub
    Private Sub LabelUnitClassRD_Click(sender As Object, e As System.EventArgs) Handles LabelUnitClassRD.Click
        script.SetUnit(5)
    End Sub
    Private Sub LabelUnitClassT_Click(sender As Object, e As System.EventArgs) Handles LabelUnitClassT.Click
        ' 6 is the last index of UnitCosts, the transporter.
        script.SetUnit(6)
    End Sub

    ''' <summary>
    ''' Closing without a choice sets nothing; the base keeps its action for another try.
    ''' </summary>
    Private Sub PictureBoxClose_Click(sender As Object, e As System.EventArgs) Handles PictureBoxClose.Click
        ' This is the only path that closes the dialog without calling SetUnit, so nothing is paid
        ' or placed.
        PlaySound(My.Resources.ClickDouble)
        Me.Close()
    End Sub

    Private Sub FormSetUnit_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape goes through the close handler, so it plays the same sound and also leaves the
        ' cell untouched.
        If e.KeyCode = Keys.Escape Then PictureBoxClose_Click(sender, e)
    End Sub

    Private Sub FormSetUnit_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' DrawRectangle covers width + 1 and height + 1 pixels, so the minus one keeps the right
        ' and bottom edges inside the client area.
        e.Graphics.DrawRectangle(Pens.Black, 0, 0, Me.ClientSize.Width - 1, Me.ClientSize.Height - 1)
    End Sub
End Class
