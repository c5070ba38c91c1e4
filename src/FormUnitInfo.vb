Public Class FormUnitInfo
    Private Sub FormUnitInfo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Every position and size is multiplied by sf2, so the whole layout scales by that one
        ' factor. The unit name takes the top 16-unit row, 200 units wide.
        LabelUnitName.SetBounds(0, 0, 200 * sf2, 16 * sf2)
        LabelUnitName.Font = New Font("Arial Black", 8 * sf2, LabelUnitName.Font.Style)
        PictureBoxEnergy.SetBounds(0, 16 * sf2, 200 * sf2, 16 * sf2)
        ' The energy and energy-lost boxes get identical bounds, so they overlap exactly in the
        ' second 16-unit row.
        PictureBoxEnergyLost.SetBounds(0, 16 * sf2, 200 * sf2, 16 * sf2)

        ' Eight 12-unit squares sit at y 34, spaced 24 apart: x = 10 + 24 × (n − 1), so box 8
        ' starts at 178 and ends at 190, inside the 200 width.
        PictureBoxAmmo1.SetBounds(10 * sf2, 34 * sf2, 12 * sf2, 12 * sf2)
        PictureBoxAmmo2.SetBounds(34 * sf2, 34 * sf2, 12 * sf2, 12 * sf2)
        PictureBoxAmmo3.SetBounds(58 * sf2, 34 * sf2, 12 * sf2, 12 * sf2)
        PictureBoxAmmo4.SetBounds(82 * sf2, 34 * sf2, 12 * sf2, 12 * sf2)
        PictureBoxAmmo5.SetBounds(106 * sf2, 34 * sf2, 12 * sf2, 12 * sf2)
        PictureBoxAmmo6.SetBounds(130 * sf2, 34 * sf2, 12 * sf2, 12 * sf2)
        PictureBoxAmmo7.SetBounds(154 * sf2, 34 * sf2, 12 * sf2, 12 * sf2)
        PictureBoxAmmo8.SetBounds(178 * sf2, 34 * sf2, 12 * sf2, 12 * sf2)
    End Sub

    Private Sub FormUnitInfo_MouseEnter(sender As Object, e As System.EventArgs) Handles MyBase.MouseEnter
        Me.Hide()
    End Sub

    ''' <summary>
    ''' A form's MouseEnter is not raised when the pointer enters a child control directly, so the
    ''' covering controls hide the form too.
    ''' </summary>
    Private Sub LabelUnitName_MouseEnter(sender As System.Object, e As System.EventArgs) Handles LabelUnitName.MouseEnter
        Me.Hide()
    End Sub

    Private Sub PictureBoxEnergy_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBoxEnergy.MouseEnter
        Me.Hide()
    End Sub

    Private Sub PictureBoxEnergyLost_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBoxEnergyLost.MouseEnter
        Me.Hide()
    End Sub

    Private Sub FormUnitInfo_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Draws a horizontal line at y 32 × sf2, the bottom edge of the energy row, then a
        ' vertical line at x 200 × sf2 from just below 16 × sf2 down to that edge.
        e.Graphics.DrawLine(Pens.Black, 1, (2 * 16) * sf2, 200 * sf2, (2 * 16) * sf2)
        e.Graphics.DrawLine(Pens.Black, 200 * sf2, ((1 * 16) * sf2) + 1, 200 * sf2, (2 * 16) * sf2)
    End Sub
End Class
