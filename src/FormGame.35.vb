' Paints small status bars over a run of board cell picture boxes, with one Paint handler per box:
' PictureBoxField217 through PictureBoxField238 each read the script arrays at first index 7 and
' second index 6 through 27, which is the box number minus 211. Windows Forms raises each handler
' whenever its box repaints. The handlers only read shared state on script (MiniUnitInfoOn,
' FieldState, Energy, Ammo, FieldSideLength) and never change it or request a repaint, so the bars
' change only after the box is invalidated elsewhere. A handler draws only when MiniUnitInfoOn is
' True and the cell's FieldState code is one of the twelve listed in its Select Case. The drawing
' is the same in every handler: a maroon band, a lime band over it scaled so Energy 200 fills it,
' and a yellow band below scaled so Ammo 8 fills it.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Field"

    ''' <summary>
    ''' Handles repaints of PictureBoxField217, which shows the cell at script index (7, 6). The
    ''' handlers below repeat this pattern, with the second index rising by one per box up to (7,
    ''' 27) for PictureBoxField238.
    ''' </summary>
    Private Sub PictureBoxField217_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField217.Paint

        ' When the mini info switch is off, nothing is drawn here, so the box shows only what the
        ' control paints itself.
        If script.MiniUnitInfoOn = True Then

            ' The Select works as a whitelist. The listed Case branches are empty, so a matching
            ' code falls out of the Select and reaches the drawing code. Any other code, including
            ' 0, takes Case Else.
            Select Case script.FieldState(7, 6)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    ' Visual Basic allows a jump out of the If and Select blocks to the label at
                    ' the end, and this one skips all drawing. A code that should get bars must be
                    ' added as its own Case above Case Else in every handler.
                    GoTo whilecontinue

            End Select

            ' Background band: it starts at x 1 and is FieldSideLength - 2 wide, leaving one clear
            ' pixel on each side, and is three rows high, starting eight pixels above the bottom
            ' edge. With FieldSideLength 32 it covers columns 1 to 30 and rows 24 to 26.
            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy is scaled so that 200 fills the band. The '/' operator yields a Double, which
            ' is converted to the Integer width by rounding to the nearest value, with ties going
            ' to even. With FieldSideLength 32, Energy 150 gives 150 / 200 * 30 = 22.5, which
            ' becomes 22. Values above 200 make the lime band longer than the maroon one.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 6) / 200 * (script.FieldSideLength - 2), 3)
            ' The ammo band starts four pixels above the bottom edge, leaving one clear row below
            ' the energy band, and is full at Ammo 8. With FieldSideLength 32, Ammo 3 gives 3 / 8
            ' * 30 = 11.25, so 11 pixels on rows 28 to 30.
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 6) / 8 * (script.FieldSideLength - 2), 3)

            ' Order matters here. The maroon band is filled first so the lime band paints over its
            ' left part and the maroon remainder shows the missing energy. Swapping these two
            ' calls would hide the lime band.
            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

' Target of the Case Else jump. Labels are scoped to their method, so each handler declares its
' own label with this same name.
whilecontinue:

    End Sub

    ''' <summary>
    ''' Draws the bars for cell (7, 7) under the same rules as PictureBoxField217_Paint. The
    ''' FieldState, Energy and Ammo indexes must all name the same cell, or the whitelist check and
    ''' the bars would describe different cells.
    ''' </summary>
    Private Sub PictureBoxField218_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField218.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 7)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 40 the bands are 38 pixels long. Energy 50 gives 9.5, which
            ' rounds to the even 10, and Ammo 5 on the next line gives 23.75, which rounds to 24.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 7) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 7) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 8), with the same whitelist and bar layout as the handlers above; only the index
    ''' pair differs.
    ''' </summary>
    Private Sub PictureBoxField219_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField219.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 8)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 24 the maroon band spans rows 16 to 18 and the yellow band rows
            ' 20 to 22. Energy 200 and Ammo 8 each give the full 22-pixel width.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 8) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 8) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 9). The MiniUnitInfoOn test comes before the FieldState lookup, so with the switch
    ''' off the cell's code is never read.
    ''' </summary>
    Private Sub PictureBoxField220_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField220.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 9)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 48: Energy 120 gives 0.6 * 46 = 27.6, so 28 pixels. Ammo 1 on
            ' the next line gives 46 / 8 = 5.75, so 6 pixels.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 9) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 9) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 10). Paint runs on every redraw of the box, so the bars reflect the script values
    ''' at the moment of the latest repaint.
    ''' </summary>
    Private Sub PictureBoxField221_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField221.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 10)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' An Energy of 0 yields a zero-width lime rectangle, which fills nothing and leaves
            ' the whole maroon band visible.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 10) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 10) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 11). This handler is identical to the others apart from the index pair used in the
    ''' three array reads.
    ''' </summary>
    Private Sub PictureBoxField222_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField222.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 11)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 11) / 200 * (script.FieldSideLength - 2), 3)
            ' With FieldSideLength 36 the yellow band sits on rows 32 to 34. Ammo 2 gives 2 / 8 *
            ' 34 = 8.5, which rounds to the even 8, not 9.
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 11) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 12). A FieldState code of 0, 3, 6, 9, 12 through 15, or above 19 falls into Case
    ''' Else, so such cells get no bars.
    ''' </summary>
    Private Sub PictureBoxField223_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField223.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 12)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 64 the bands are 62 pixels long, and Energy 75 gives 75 / 200 *
            ' 62 = 23.25, so 23 pixels.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 12) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 12) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 13). The three rectangles are rebuilt on every paint, so a change to
    ''' FieldSideLength takes effect on the next repaint of the box.
    ''' </summary>
    Private Sub PictureBoxField224_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField224.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 13)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 13) / 200 * (script.FieldSideLength - 2), 3)
            ' With FieldSideLength 64, Ammo 6 gives 6 / 8 * 62 = 46.5, which rounds to the even
            ' 46.
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 13) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 14). Brushes.Maroon, Lime and Yellow are shared stock brushes from System.Drawing,
    ''' so no brush is created or disposed in these handlers.
    ''' </summary>
    Private Sub PictureBoxField225_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField225.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 14)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 20 the bands are 18 pixels long and the maroon band lies on
            ' rows 12 to 14. Energy 10 gives 0.9, which rounds up to a 1-pixel sliver.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 14) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 14) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 15), with the same whitelist, band positions and scaling as every other handler in
    ''' this region.
    ''' </summary>
    Private Sub PictureBoxField226_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField226.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 15)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 15) / 200 * (script.FieldSideLength - 2), 3)
            ' With FieldSideLength 20, Ammo 7 gives 7 / 8 * 18 = 15.75, so 16 pixels on rows 16 to
            ' 18.
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 15) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 16). The label after End If is reached either by falling past the If when the
    ''' switch is off or by the Case Else jump. Both paths end the handler without drawing.
    ''' </summary>
    Private Sub PictureBoxField227_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField227.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 16)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The lime band shares the maroon band's y and height, so it always lies exactly over
            ' the left part of it. Moving one band without the other would leave a stray strip of
            ' maroon.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 16) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 16) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 17), drawn exactly like the handlers above with only its index pair changed.
    ''' </summary>
    Private Sub PictureBoxField228_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField228.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 17)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 17) / 200 * (script.FieldSideLength - 2), 3)
            ' The yellow band has no background band of its own, so with Ammo 0 nothing at all is
            ' drawn on that row.
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 17) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 18), with the same whitelist and the same three-rectangle drawing as the other
    ''' handlers.
    ''' </summary>
    Private Sub PictureBoxField229_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField229.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 18)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 32, Energy 200 fills all 30 pixels and exactly covers the
            ' maroon band. Energy 199 gives 29.85, which also becomes 30 pixels.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 18) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 18) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 19). The Graphics coordinates are relative to this box, so the same rectangle math
    ''' fits every cell box whose side is FieldSideLength.
    ''' </summary>
    Private Sub PictureBoxField230_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField230.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 19)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 32, Energy 1 gives 0.15, which rounds to 0, so a very low but
            ' non-zero energy still shows no lime.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 19) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 19) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 20), handled like the others: whitelist check first, then the three bands.
    ''' </summary>
    Private Sub PictureBoxField231_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField231.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 20)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 20) / 200 * (script.FieldSideLength - 2), 3)
            ' With FieldSideLength 32, Ammo 4 gives 4 / 8 * 30 = 15 pixels, exactly half the
            ' 30-pixel width.
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 20) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 21), same rules and layout as every handler in this region.
    ''' </summary>
    Private Sub PictureBoxField232_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField232.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 21)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 32, Energy 100 gives 15 pixels, which is half of the 30-pixel
            ' maroon band.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 21) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 21) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 22), with the identical whitelist and bar drawing.
    ''' </summary>
    Private Sub PictureBoxField233_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField233.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 22)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 22) / 200 * (script.FieldSideLength - 2), 3)
            ' Ammo values above 8 give a yellow band wider than FieldSideLength - 2. With
            ' FieldSideLength 32, Ammo 10 gives 37.5, which rounds to the even 38.
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 22) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 23), drawn by the same steps as the handlers above.
    ''' </summary>
    Private Sub PictureBoxField234_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField234.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 23)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 40, Energy 30 gives 30 / 200 * 38 = 5.7, so 6 pixels.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 23) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 23) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 24), with only the index pair differing from the other handlers.
    ''' </summary>
    Private Sub PictureBoxField235_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField235.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 24)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 28 the band is 26 pixels long and lies on rows 20 to 22. Energy
            ' 130 gives 16.9, so 17 pixels.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 24) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 24) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 25), same whitelist and bar layout.
    ''' </summary>
    Private Sub PictureBoxField236_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField236.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 25)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 25) / 200 * (script.FieldSideLength - 2), 3)
            ' With FieldSideLength 28, Ammo 3 gives 3 / 8 * 26 = 9.75, so 10 pixels on rows 24 to
            ' 26.
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 25) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 26), drawn like every other handler in this region.
    ''' </summary>
    Private Sub PictureBoxField237_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField237.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 26)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 50 the band is 48 pixels long, and Energy 25 gives exactly 6
            ' pixels, with no rounding needed.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 26) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 26) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

whilecontinue:

    End Sub

    ''' <summary>
    ''' Cell (7, 27), the last box of this run; PictureBoxField238 minus 211 gives the second index
    ''' 27.
    ''' </summary>
    Private Sub PictureBoxField238_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField238.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(7, 27)

                Case 1 ' Желтый кристалл

                Case 2

                Case 4 ' Сокровища

                Case 5 ' Шахта

                Case 7 ' Шашня Черная

                Case 8 ' Шашня Белая

                Case 10 ' Потенциал Черный

                Case 11 ' Потенциал Белый

                Case 16 ' Реактор Черный

                Case 17 ' Реактор Белый

                Case 18

                Case 19

                Case Else
                    GoTo whilecontinue

            End Select

            Dim rectDamageRed As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 50, Energy 180 gives 43.2, so 43 pixels, and Ammo 8 on the next
            ' line gives the full 48.
            Dim rectDamageLime As New Rectangle(1, script.FieldSideLength - 8, script.Energy(7, 27) / 200 * (script.FieldSideLength - 2), 3)
            Dim rectDamageYellow As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(7, 27) / 8 * (script.FieldSideLength - 2), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, rectDamageRed)
            e.Graphics.FillRectangle(Brushes.Lime, rectDamageLime)
            e.Graphics.FillRectangle(Brushes.Yellow, rectDamageYellow)

        End If

' End of the last handler. Like the others, it returns through its own label whether or not bars
' were drawn.
whilecontinue:

    End Sub

#End Region

End Class
