' Paints two small gauge bars along the bottom of 22 field cells, with one Paint handler per
' PictureBox. The handlers cover cells (11,18) to (11,29) and (12,0) to (12,9). Each handler reads
' the same shared script state: the MiniUnitInfoOn flag, the FieldState code of its own cell, that
' cell's Energy and Ammo values, and FieldSideLength for sizing. Nothing is drawn unless the flag
' is on and the state code is one of twelve listed values. The handlers only read state, so new
' gauge widths appear only when a PictureBox repaints.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    'ミニユニット情報の描画
    Private Sub PictureBoxField349_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField349.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 18) = 1 _
            Or script.FieldState(11, 18) = 2 _
            Or script.FieldState(11, 18) = 4 _
            Or script.FieldState(11, 18) = 5 _
            Or script.FieldState(11, 18) = 7 _
            Or script.FieldState(11, 18) = 8 _
            Or script.FieldState(11, 18) = 10 _
            Or script.FieldState(11, 18) = 11 _
            Or script.FieldState(11, 18) = 16 _
            Or script.FieldState(11, 18) = 17 _
            Or script.FieldState(11, 18) = 18 _
            Or script.FieldState(11, 18) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 18) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 18) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' The lime energy fill is drawn after the maroon background, so it covers the
                ' strip from the left and the unfilled width stays maroon. With FieldSideLength 30
                ' and Energy(11,18) 100, the width is CInt(100 / 200 * 28) = 14 pixels, half of
                ' the 28-pixel strip.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' The yellow ammo bar covers rows side-4 to side-2, below the maroon strip at
                ' side-8 to side-6. Its unfilled part therefore shows the cell image, not maroon.
                ' An Ammo value of 8 gives the full 28 pixels at side 30.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField350_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField350.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 19) = 1 _
            Or script.FieldState(11, 19) = 2 _
            Or script.FieldState(11, 19) = 4 _
            Or script.FieldState(11, 19) = 5 _
            Or script.FieldState(11, 19) = 7 _
            Or script.FieldState(11, 19) = 8 _
            Or script.FieldState(11, 19) = 10 _
            Or script.FieldState(11, 19) = 11 _
            Or script.FieldState(11, 19) = 16 _
            Or script.FieldState(11, 19) = 17 _
            Or script.FieldState(11, 19) = 18 _
            Or script.FieldState(11, 19) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 19) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 19) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' Order matters here: if this fill came before the background fill, the maroon
                ' would paint over the energy gauge and hide it. For cell (11,19) at side 40 with
                ' Energy 50, the width is CInt(0.25 * 38) = CInt(9.5) = 10, because CInt rounds
                ' halves to the even number.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' The ammo width scales in eighths of side-2. At side 40, Ammo(11,19) 3 gives 3 /
                ' 8 * 38 = 14.25, which CInt rounds to 14. Ammo 0 gives width 0, so no yellow
                ' appears for this cell.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField351_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField351.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 20) = 1 _
            Or script.FieldState(11, 20) = 2 _
            Or script.FieldState(11, 20) = 4 _
            Or script.FieldState(11, 20) = 5 _
            Or script.FieldState(11, 20) = 7 _
            Or script.FieldState(11, 20) = 8 _
            Or script.FieldState(11, 20) = 10 _
            Or script.FieldState(11, 20) = 11 _
            Or script.FieldState(11, 20) = 16 _
            Or script.FieldState(11, 20) = 17 _
            Or script.FieldState(11, 20) = 18 _
            Or script.FieldState(11, 20) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 20) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 20) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' VB's / operator gives a floating result, so energy values below 200 still
                ' produce partial widths instead of collapsing to zero. At side 30, Energy(11,20)
                ' 199 gives 199 / 200 * 28 = 27.86, which rounds to 28 and so looks full.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' Both bars start at x = 1 and are at most side-2 wide at full scale, which leaves
                ' a one-pixel margin on each side of the cell. At side 30, Ammo(11,20) 2 gives 2 /
                ' 8 * 28 = 7 pixels.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField352_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField352.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 21) = 1 _
            Or script.FieldState(11, 21) = 2 _
            Or script.FieldState(11, 21) = 4 _
            Or script.FieldState(11, 21) = 5 _
            Or script.FieldState(11, 21) = 7 _
            Or script.FieldState(11, 21) = 8 _
            Or script.FieldState(11, 21) = 10 _
            Or script.FieldState(11, 21) = 11 _
            Or script.FieldState(11, 21) = 16 _
            Or script.FieldState(11, 21) = 17 _
            Or script.FieldState(11, 21) = 18 _
            Or script.FieldState(11, 21) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 21) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 21) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' All three rectangles for cell (11,21) are rebuilt on every paint from
                ' FieldSideLength, so the gauges follow a changed side length on the next repaint.
                ' At side 32, Energy 120 gives 0.6 * 30 = 18 pixels of lime.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 32, Ammo(11,21) 5 gives 5 / 8 * 30 = 18.75, which CInt rounds to 19.
                ' Like the other two rectangles, the yellow bar is 3 pixels tall. Row side-5 stays
                ' free between the two bars, and row side-1 stays free below it.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField353_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField353.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 22) = 1 _
            Or script.FieldState(11, 22) = 2 _
            Or script.FieldState(11, 22) = 4 _
            Or script.FieldState(11, 22) = 5 _
            Or script.FieldState(11, 22) = 7 _
            Or script.FieldState(11, 22) = 8 _
            Or script.FieldState(11, 22) = 10 _
            Or script.FieldState(11, 22) = 11 _
            Or script.FieldState(11, 22) = 16 _
            Or script.FieldState(11, 22) = 17 _
            Or script.FieldState(11, 22) = 18 _
            Or script.FieldState(11, 22) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 22) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 22) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' For cell (11,22), very low energy can round down to nothing. Energy 1 at side 30
                ' gives CInt(0.14) = 0, so no lime is drawn even though the state code passed.
                ' Only the maroon strip is then seen.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' Yellow is painted last and does not overlap the other two rectangles, so its
                ' place in the order does not change the picture. At side 30, Ammo(11,22) 6 gives
                ' 6 / 8 * 28 = 21 pixels.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField354_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField354.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 23) = 1 _
            Or script.FieldState(11, 23) = 2 _
            Or script.FieldState(11, 23) = 4 _
            Or script.FieldState(11, 23) = 5 _
            Or script.FieldState(11, 23) = 7 _
            Or script.FieldState(11, 23) = 8 _
            Or script.FieldState(11, 23) = 10 _
            Or script.FieldState(11, 23) = 11 _
            Or script.FieldState(11, 23) = 16 _
            Or script.FieldState(11, 23) = 17 _
            Or script.FieldState(11, 23) = 18 _
            Or script.FieldState(11, 23) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 23) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 23) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' The vertical placement is counted from the cell's bottom edge. With side 30, the
                ' energy bar for cell (11,23) covers y 22 to 24. Energy 160 gives 0.8 * 28 = 22.4,
                ' which rounds to 22 pixels.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' With side 30, the ammo bar covers y 26 to 28 and leaves the bottom row, y 29,
                ' untouched. Ammo(11,23) 1 gives 3.5, and CInt rounds half to even, so the width
                ' is 4.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField355_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField355.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 24) = 1 _
            Or script.FieldState(11, 24) = 2 _
            Or script.FieldState(11, 24) = 4 _
            Or script.FieldState(11, 24) = 5 _
            Or script.FieldState(11, 24) = 7 _
            Or script.FieldState(11, 24) = 8 _
            Or script.FieldState(11, 24) = 10 _
            Or script.FieldState(11, 24) = 11 _
            Or script.FieldState(11, 24) = 16 _
            Or script.FieldState(11, 24) = 17 _
            Or script.FieldState(11, 24) = 18 _
            Or script.FieldState(11, 24) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 24) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 24) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' e.Graphics is the paint surface this event supplies, and PictureBox draws its
                ' own image before it raises Paint. These fills therefore overlay the cell
                ' picture. For cell (11,24), Energy 200 at side 30 fills all 28 pixels and matches
                ' the background width exactly.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' Ammo(11,24) 4 at side 30 gives 14 pixels, half the bar. The ammo scale divides
                ' by 8 rather than 200, so each ammo unit moves the yellow edge by (side-2) / 8
                ' pixels. That is 3.5 pixels at side 30, compared with 0.14 pixels per unit of
                ' energy.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField356_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField356.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 25) = 1 _
            Or script.FieldState(11, 25) = 2 _
            Or script.FieldState(11, 25) = 4 _
            Or script.FieldState(11, 25) = 5 _
            Or script.FieldState(11, 25) = 7 _
            Or script.FieldState(11, 25) = 8 _
            Or script.FieldState(11, 25) = 10 _
            Or script.FieldState(11, 25) = 11 _
            Or script.FieldState(11, 25) = 16 _
            Or script.FieldState(11, 25) = 17 _
            Or script.FieldState(11, 25) = 18 _
            Or script.FieldState(11, 25) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 25) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 25) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' Both conditions must pass before any rectangle is built, so when MiniUnitInfoOn
                ' is off, no Energy or Ammo value for cell (11,25) is read. At side 30, Energy 80
                ' gives 0.4 * 28 = 11.2, which rounds to 11 pixels.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 30, Ammo(11,25) 7 gives 7 / 8 * 28 = 24.5. CInt rounds half to even, so
                ' the width is 24, not 25. A one-unit change in ammo can therefore move the bar by
                ' 3 or 4 pixels.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField357_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField357.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 26) = 1 _
            Or script.FieldState(11, 26) = 2 _
            Or script.FieldState(11, 26) = 4 _
            Or script.FieldState(11, 26) = 5 _
            Or script.FieldState(11, 26) = 7 _
            Or script.FieldState(11, 26) = 8 _
            Or script.FieldState(11, 26) = 10 _
            Or script.FieldState(11, 26) = 11 _
            Or script.FieldState(11, 26) = 16 _
            Or script.FieldState(11, 26) = 17 _
            Or script.FieldState(11, 26) = 18 _
            Or script.FieldState(11, 26) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 26) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 26) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' The lime rectangle uses the same x, y and height as the background, so the two
                ' line up exactly and only the width differs. At side 24 for cell (11,26), Energy
                ' 30 gives 0.15 * 22 = 3.3, which rounds to 3 pixels.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 24, Ammo(11,26) 8 gives the full 22 pixels. The yellow bar has no
                ' backing strip, so a partly filled bar simply ends over the cell image.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField358_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField358.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 27) = 1 _
            Or script.FieldState(11, 27) = 2 _
            Or script.FieldState(11, 27) = 4 _
            Or script.FieldState(11, 27) = 5 _
            Or script.FieldState(11, 27) = 7 _
            Or script.FieldState(11, 27) = 8 _
            Or script.FieldState(11, 27) = 10 _
            Or script.FieldState(11, 27) = 11 _
            Or script.FieldState(11, 27) = 16 _
            Or script.FieldState(11, 27) = 17 _
            Or script.FieldState(11, 27) = 18 _
            Or script.FieldState(11, 27) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 27) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 27) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' The layout still fits a small cell. For cell (11,27) at side 10, the bar span is
                ' 8 pixels and the energy bar sits at y 2 to 4. Energy 100 gives 0.5 * 8 = 4
                ' pixels.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 10, the ammo bar for cell (11,27) covers y 6 to 8. Ammo 3 gives 3 / 8 *
                ' 8 = 3 pixels. Row y 9 stays free, as it does at every side length.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField359_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField359.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 28) = 1 _
            Or script.FieldState(11, 28) = 2 _
            Or script.FieldState(11, 28) = 4 _
            Or script.FieldState(11, 28) = 5 _
            Or script.FieldState(11, 28) = 7 _
            Or script.FieldState(11, 28) = 8 _
            Or script.FieldState(11, 28) = 10 _
            Or script.FieldState(11, 28) = 11 _
            Or script.FieldState(11, 28) = 16 _
            Or script.FieldState(11, 28) = 17 _
            Or script.FieldState(11, 28) = 18 _
            Or script.FieldState(11, 28) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 28) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 28) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' State codes outside the twelve listed, such as 0, 3, 6, 9 or 12 to 15, skip
                ' drawing entirely, and cell (11,28) then shows no gauges. At side 30, Energy 140
                ' gives 0.7 * 28 = 19.6, which rounds to 20.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 30, Ammo(11,28) 5 gives 5 / 8 * 28 = 17.5. CInt rounds half to the even
                ' integer, so the bar is 18 pixels wide.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField360_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField360.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(11, 29) = 1 _
            Or script.FieldState(11, 29) = 2 _
            Or script.FieldState(11, 29) = 4 _
            Or script.FieldState(11, 29) = 5 _
            Or script.FieldState(11, 29) = 7 _
            Or script.FieldState(11, 29) = 8 _
            Or script.FieldState(11, 29) = 10 _
            Or script.FieldState(11, 29) = 11 _
            Or script.FieldState(11, 29) = 16 _
            Or script.FieldState(11, 29) = 17 _
            Or script.FieldState(11, 29) = 18 _
            Or script.FieldState(11, 29) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(11, 29) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(11, 29) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' Cell (11,29) is the last column of row 11 handled here; the next handler, for
                ' PictureBoxField361, reads (12,0). In these handlers, field number n maps to row
                ' (n-1)\30 and column (n-1) Mod 30: 360-1 = 359 gives row 11, column 29. Energy 60
                ' at side 30 gives 8.4, which rounds to 8.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 30, Ammo(11,29) 2 gives 2 / 8 * 28 = 7 pixels. This is the same result
                ' as any other cell with that value, since only the array index differs between
                ' handlers.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField361_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField361.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(12, 0) = 1 _
            Or script.FieldState(12, 0) = 2 _
            Or script.FieldState(12, 0) = 4 _
            Or script.FieldState(12, 0) = 5 _
            Or script.FieldState(12, 0) = 7 _
            Or script.FieldState(12, 0) = 8 _
            Or script.FieldState(12, 0) = 10 _
            Or script.FieldState(12, 0) = 11 _
            Or script.FieldState(12, 0) = 16 _
            Or script.FieldState(12, 0) = 17 _
            Or script.FieldState(12, 0) = 18 _
            Or script.FieldState(12, 0) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 0) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 0) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' Cell (12,0) follows from 361-1 = 360, because 360\30 = 12 and 360 Mod 30 = 0. At
                ' side 30, Energy 180 gives 0.9 * 28 = 25.2, which rounds to 25 pixels of lime
                ' over a 28-pixel maroon strip, leaving 3 maroon.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 30, Ammo(12,0) 1 gives 3.5, and CInt rounds it to the even value 4. The
                ' bar always grows from x = 1 toward the right.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField362_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField362.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(12, 1) = 1 _
            Or script.FieldState(12, 1) = 2 _
            Or script.FieldState(12, 1) = 4 _
            Or script.FieldState(12, 1) = 5 _
            Or script.FieldState(12, 1) = 7 _
            Or script.FieldState(12, 1) = 8 _
            Or script.FieldState(12, 1) = 10 _
            Or script.FieldState(12, 1) = 11 _
            Or script.FieldState(12, 1) = 16 _
            Or script.FieldState(12, 1) = 17 _
            Or script.FieldState(12, 1) = 18 _
            Or script.FieldState(12, 1) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 1) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 1) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' The energy value for cell (12,1) is read again on each Paint, so a change in
                ' script.Energy shows only after this PictureBox repaints. At side 30, Energy 20
                ' gives 0.1 * 28 = 2.8, which rounds to 3.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 36, Ammo(12,1) 6 gives 6 / 8 * 34 = 25.5. CInt rounds half to even, so
                ' the width is 26.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField363_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField363.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(12, 2) = 1 _
            Or script.FieldState(12, 2) = 2 _
            Or script.FieldState(12, 2) = 4 _
            Or script.FieldState(12, 2) = 5 _
            Or script.FieldState(12, 2) = 7 _
            Or script.FieldState(12, 2) = 8 _
            Or script.FieldState(12, 2) = 10 _
            Or script.FieldState(12, 2) = 11 _
            Or script.FieldState(12, 2) = 16 _
            Or script.FieldState(12, 2) = 17 _
            Or script.FieldState(12, 2) = 18 _
            Or script.FieldState(12, 2) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 2) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 2) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' At side 36, the maroon background for cell (12,2) is 34 wide, covering x 1 to
                ' 34, and x 35 stays free. Energy 90 gives 0.45 * 34 = 15.3, which rounds to 15
                ' pixels.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 36, Ammo(12,2) 4 gives 17 pixels at y 32 to 34, exactly half of the
                ' 34-pixel span.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField364_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField364.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(12, 3) = 1 _
            Or script.FieldState(12, 3) = 2 _
            Or script.FieldState(12, 3) = 4 _
            Or script.FieldState(12, 3) = 5 _
            Or script.FieldState(12, 3) = 7 _
            Or script.FieldState(12, 3) = 8 _
            Or script.FieldState(12, 3) = 10 _
            Or script.FieldState(12, 3) = 11 _
            Or script.FieldState(12, 3) = 16 _
            Or script.FieldState(12, 3) = 17 _
            Or script.FieldState(12, 3) = 18 _
            Or script.FieldState(12, 3) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 3) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 3) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' Brushes.Maroon and Brushes.Lime are shared stock brushes from System.Drawing, so
                ' the handler does not dispose them after filling. For cell (12,3) at side 30,
                ' Energy 110 gives 0.55 * 28 = 15.4, which rounds to 15.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' Ammo(12,3) 0 gives width 0, so no yellow appears and that row shows only the
                ' cell image. This happens even though the unit's state code passed the check
                ' above.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField365_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField365.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(12, 4) = 1 _
            Or script.FieldState(12, 4) = 2 _
            Or script.FieldState(12, 4) = 4 _
            Or script.FieldState(12, 4) = 5 _
            Or script.FieldState(12, 4) = 7 _
            Or script.FieldState(12, 4) = 8 _
            Or script.FieldState(12, 4) = 10 _
            Or script.FieldState(12, 4) = 11 _
            Or script.FieldState(12, 4) = 16 _
            Or script.FieldState(12, 4) = 17 _
            Or script.FieldState(12, 4) = 18 _
            Or script.FieldState(12, 4) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 4) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 4) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' Each unit of energy adds (side-2) / 200 pixels, which is 0.14 at side 30, so
                ' small energy changes may leave the bar unchanged. For cell (12,4), Energy 40
                ' gives 5.6, which rounds to 6.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 30, Ammo(12,4) 3 gives 3 / 8 * 28 = 10.5. Rounding half to even makes it
                ' 10, not 11.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField366_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField366.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(12, 5) = 1 _
            Or script.FieldState(12, 5) = 2 _
            Or script.FieldState(12, 5) = 4 _
            Or script.FieldState(12, 5) = 5 _
            Or script.FieldState(12, 5) = 7 _
            Or script.FieldState(12, 5) = 8 _
            Or script.FieldState(12, 5) = 10 _
            Or script.FieldState(12, 5) = 11 _
            Or script.FieldState(12, 5) = 16 _
            Or script.FieldState(12, 5) = 17 _
            Or script.FieldState(12, 5) = 18 _
            Or script.FieldState(12, 5) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 5) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 5) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' For cell (12,5) at side 30, Energy 50 gives exactly 0.25 * 28 = 7 pixels, so no
                ' rounding is involved. The maroon strip shows for the remaining 21 pixels.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 30, Ammo(12,5) 7 gives 24.5, which rounds to the even value 24. That
                ' leaves a 4-pixel gap before the full width.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField367_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField367.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(12, 6) = 1 _
            Or script.FieldState(12, 6) = 2 _
            Or script.FieldState(12, 6) = 4 _
            Or script.FieldState(12, 6) = 5 _
            Or script.FieldState(12, 6) = 7 _
            Or script.FieldState(12, 6) = 8 _
            Or script.FieldState(12, 6) = 10 _
            Or script.FieldState(12, 6) = 11 _
            Or script.FieldState(12, 6) = 16 _
            Or script.FieldState(12, 6) = 17 _
            Or script.FieldState(12, 6) = 18 _
            Or script.FieldState(12, 6) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 6) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 6) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' For cell (12,6) at side 30, Energy 170 gives 0.85 * 28 = 23.8, which rounds to
                ' 24. The last 4 pixels of the strip stay maroon.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 30, Ammo(12,6) 8 gives the full 28 pixels, the same span as the maroon
                ' strip above it.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField368_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField368.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(12, 7) = 1 _
            Or script.FieldState(12, 7) = 2 _
            Or script.FieldState(12, 7) = 4 _
            Or script.FieldState(12, 7) = 5 _
            Or script.FieldState(12, 7) = 7 _
            Or script.FieldState(12, 7) = 8 _
            Or script.FieldState(12, 7) = 10 _
            Or script.FieldState(12, 7) = 11 _
            Or script.FieldState(12, 7) = 16 _
            Or script.FieldState(12, 7) = 17 _
            Or script.FieldState(12, 7) = 18 _
            Or script.FieldState(12, 7) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 7) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 7) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' For cell (12,7) at side 30, Energy 10 gives 0.05 * 28 = 1.4, which rounds to 1.
                ' A single lime pixel column then sits at x = 1.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 30, Ammo(12,7) 1 gives 3.5, which CInt rounds to the even value 4.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField369_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField369.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(12, 8) = 1 _
            Or script.FieldState(12, 8) = 2 _
            Or script.FieldState(12, 8) = 4 _
            Or script.FieldState(12, 8) = 5 _
            Or script.FieldState(12, 8) = 7 _
            Or script.FieldState(12, 8) = 8 _
            Or script.FieldState(12, 8) = 10 _
            Or script.FieldState(12, 8) = 11 _
            Or script.FieldState(12, 8) = 16 _
            Or script.FieldState(12, 8) = 17 _
            Or script.FieldState(12, 8) = 18 _
            Or script.FieldState(12, 8) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 8) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 8) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' For cell (12,8) at side 30, Energy 130 gives 0.65 * 28 = 18.2, which rounds to
                ' 18 pixels of lime.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 30, Ammo(12,8) 5 gives 17.5, which rounds to the even value 18. With
                ' that value, the yellow bar ends at the same x as an 18-pixel energy bar.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

    'ミニユニット情報の描画
    Private Sub PictureBoxField370_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField370.Paint
        'スクリプトならば
        If script.MiniUnitInfoOn = True Then
            'ユニット存在ならば
            If script.FieldState(12, 9) = 1 _
            Or script.FieldState(12, 9) = 2 _
            Or script.FieldState(12, 9) = 4 _
            Or script.FieldState(12, 9) = 5 _
            Or script.FieldState(12, 9) = 7 _
            Or script.FieldState(12, 9) = 8 _
            Or script.FieldState(12, 9) = 10 _
            Or script.FieldState(12, 9) = 11 _
            Or script.FieldState(12, 9) = 16 _
            Or script.FieldState(12, 9) = 17 _
            Or script.FieldState(12, 9) = 18 _
            Or script.FieldState(12, 9) = 19 Then
                'ゲージの背景
                Dim rect_bg As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                'エネルギーゲージ
                Dim rect_en As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 9) / 200 * (script.FieldSideLength - 2)), 3)
                'アンモゲージ
                Dim rect_ammo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 9) / 8 * (script.FieldSideLength - 2)), 3)
                'バッファに描画する
                e.Graphics.FillRectangle(Brushes.Maroon, rect_bg)
                ' Cell (12,9) is the last cell handled in this part of the class. At side 30,
                ' Energy 190 gives 0.95 * 28 = 26.6, which rounds to 27, leaving one maroon pixel.
                e.Graphics.FillRectangle(Brushes.Lime, rect_en)
                ' At side 30, Ammo(12,9) 2 gives 2 / 8 * 28 = 7 pixels, a quarter of the full
                ' span.
                e.Graphics.FillRectangle(Brushes.Yellow, rect_ammo)
            End If
        End If
    End Sub

End Class
