' Draws a small status overlay on board-cell PictureBoxes, with one Paint handler per box, each
' tied to one fixed cell of the shared script grid. Every handler takes the same path. It checks
' script.MiniUnitInfoOn, then the cell's FieldState code, and only for twelve listed codes fills
' three small rectangles over what the PictureBox has already painted. Bar geometry comes from
' script.FieldSideLength, and fill lengths come from script.Energy and script.Ammo at that cell,
' all read at paint time. Across these handlers the box number equals row * 30 + column + 1, so
' box 781 reads row 26, column 0.
Imports System.Drawing.Drawing2D

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "FUNCTION 協力度"

#Region "FUNCTION 描画"
#Region "DO 矩形をPictureBoxに描画する処理"
#Region "方面選択＋兵器・主将カード入力. (DVICE面)"
#Region "Efect B"
#Region "PictureBoxField767"
    ''' <summary>
    ''' The PictureBox raises this after it has painted its own image and background, so the
    ''' rectangles filled here sit on top of it. The handler reads only cell (25, 16), which fits 25
    ''' * 30 + 16 + 1 = 767.
    ''' </summary>
    Private Sub PictureBoxField767_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField767.Paint

        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            ' FieldState holds an integer code per cell. Only the twelve codes on the next line
            ' lead to drawing. Any other value, such as 0, 3, 6, 9 or 12 to 15, leaves the box as
            ' the control painted it.
            Select Case script.FieldState(25, 16)
                ' When the setting is on but the code matches none of these, Select Case falls
                ' through and the box gets no bars. A cell whose code changes to an unlisted value
                ' therefore loses its overlay on the next repaint.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' The lime fill starts at the same x and y as the maroon bar, so it covers
                    ' that bar from the left. With FieldSideLength 32 the full width is 30, and
                    ' Energy 150 gives 150 / 200 * 30 = 22.5, which CInt rounds to the even value
                    ' 22.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 16) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' Ammo gets its own row at side - 4, four pixels below the energy row at side
                    ' - 8. The two 3-pixel bars are separated by one blank pixel row, with one
                    ' more blank row under the ammo bar. Ammo 3 on a 30-pixel width gives 3 / 8 *
                    ' 30 = 11.25, rounded to 11.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 16) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    ' The maroon bar must be filled first. The lime fill drawn next covers its
                    ' left part, and the uncovered remainder shows how far energy is below 200.
                    ' Swapping the two calls would paint maroon over the energy level.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    ' The ammo bar has no backing fill, so Ammo 0 produces a zero-width rectangle
                    ' and nothing visible appears on that row.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...

    End Sub
#End Region 'PictureBoxField767
#Region "PictureBoxField768"
    ''' <summary>
    ''' Same overlay as the previous box, bound to cell (25, 17), since 25 * 30 + 17 + 1 = 768. The
    ''' row and column in the FieldState, Energy and Ammo reads must stay identical so the bars
    ''' describe the cell whose state was tested.
    ''' </summary>
    Private Sub PictureBoxField768_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField768.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            ' The state is tested before any rectangle is built, so Energy and Ammo for this cell
            ' are not read at all when the code is outside the listed set.
            Select Case script.FieldState(25, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' VB's / operator yields a Double, so an integer Energy of 199 gives 0.995 of
                    ' the width rather than collapsing to 0 as integer division would. Only the
                    ' final CInt turns the length back into whole pixels.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 17) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 17) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    ' Brushes.Maroon, Lime and Yellow are shared framework brushes, so they are
                    ' used directly and not disposed here.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...

    End Sub
#End Region 'PictureBoxField768
#Region "PictureBoxField769"
    ''' <summary>
    ''' Paint handler for cell (25, 18). Nothing is cached between paints: the rectangles are
    ''' rebuilt from the current script values each time. A change to Energy or Ammo shows only
    ''' after the box is invalidated and repainted.
    ''' </summary>
    Private Sub PictureBoxField769_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField769.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(25, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' With FieldSideLength 40 the full width is 38, and Energy 100 gives 100 / 200
                    ' * 38 = 19 pixels of lime over the 38-pixel maroon bar, exactly half.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 18) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' With the same 40-pixel side the ammo bar covers rows 36 to 38, and Ammo 1
                    ' gives 1 / 8 * 38 = 4.75, which CInt rounds to 5.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 18) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    ' The y offsets are written as side minus 2 * 4 and side minus 2 * 2.
                    ' Multiplication binds before subtraction, so they evaluate to side - 8 and
                    ' side - 4, not (side - 2) * 4.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...

    End Sub
#End Region 'PictureBoxField769
#Region "PictureBoxField770"
    ''' <summary>
    ''' Handles painting for cell (25, 19). x is fixed at 1 and the full width is side - 2, so the
    ''' bars run from pixel column 1 through side - 2, leaving a one-pixel margin on both edges of
    ''' the square.
    ''' </summary>
    Private Sub PictureBoxField770_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField770.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            ' Row 25, column 19 must match the Energy and Ammo indices below. Changing it here
            ' alone would gate one cell's bars on another cell's state.
            Select Case script.FieldState(25, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' The lime width is proportional to Energy, and 200 maps onto the full maroon
                    ' width, so the lime part is Energy / 200 of the bar.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 19) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 19) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    ' The yellow rows lie below the energy rows, so this fill overlaps neither
                    ' earlier rectangle. Its place in the call order does not change the picture.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...

    End Sub
#End Region 'PictureBoxField770
#Region "PictureBoxField771"
    ''' <summary>
    ''' Overlay for cell (25, 20), which fits 25 * 30 + 20 + 1 = 771. Apart from these indices the
    ''' body matches the other handlers here line for line.
    ''' </summary>
    Private Sub PictureBoxField771_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField771.Paint

        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(25, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' CInt on a Double rounds half to even. On a 30-pixel width Energy 50 gives
                    ' 7.5 and becomes 8, while Energy 150 gives 22.5 and becomes 22.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 20) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' Each unit of Ammo adds one eighth of the width, 3.75 pixels when
                    ' FieldSideLength is 32, and Ammo 8 fills the full 30 pixels.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 20) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    ' Every rectangle is 3 pixels tall (2 + 1), so the maroon bar covers rows side
                    ' - 8 to side - 6 and the lime fill occupies those same rows.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField771
#Region "PictureBoxField772"
    ''' <summary>
    ''' Handles cell (25, 21). The Graphics in PaintEventArgs belongs to this paint pass only, so
    ''' the bars are redrawn on every repaint rather than kept on the box.
    ''' </summary>
    Private Sub PictureBoxField772_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField772.Paint

        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            ' The gate is a literal list of values, so another code that should show bars has to
            ' be added here and in each sibling handler.
            Select Case script.FieldState(25, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' Energy 0 gives a zero-width lime fill, so only the maroon bar shows. Energy
                    ' 40 on a 30-pixel width gives 40 / 200 * 30 = 6 pixels.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 21) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' The ammo width uses the same side - 2 span as the energy bars, so both fills
                    ' are measured against one common full length.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 21) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField772
#Region "PictureBoxField773"
    ''' <summary>
    ''' Cell (25, 22) handler; 25 * 30 + 22 + 1 = 773.
    ''' </summary>
    Private Sub PictureBoxField773_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField773.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            ' If MiniUnitInfoOn is true but this cell's code is, for example, 3, nothing is drawn
            ' whatever Energy and Ammo hold.
            Select Case script.FieldState(25, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' FieldSideLength enters both the y offset and the width. A larger cell moves
                    ' the bars down with the bottom edge and stretches them in proportion; a side
                    ' of 50 gives a 48-pixel full width.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 22) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' On that 48-pixel width Ammo 2 gives 2 / 8 * 48 = 12 pixels exactly, with no
                    ' rounding needed.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 22) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...

    End Sub
#End Region 'PictureBoxField773
#Region "PictureBoxField774"
    ''' <summary>
    ''' Paints for cell (25, 23). Only e.Graphics is used and sender is ignored, so the Handles
    ''' clause alone decides which box this cell's bars land on.
    ''' </summary>
    Private Sub PictureBoxField774_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField774.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            ' A code that falls between the listed values, such as 6 or 9, does not draw, even
            ' though its neighbours in the list do.
            Select Case script.FieldState(25, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' Energy 120 on a 30-pixel width gives 120 / 200 * 30 = 18 pixels, leaving 12
                    ' pixels of maroon visible to its right.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 23) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 23) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    ' Rectangle arguments are x, y, width and height in that order. The leading 1
                    ' is the left offset, and the trailing 2 + 1 is the 3-pixel height.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField774
#Region "PictureBoxField775"
    ''' <summary>
    ''' Cell (25, 24) handler; 25 * 30 + 24 + 1 = 775.
    ''' </summary>
    Private Sub PictureBoxField775_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField775.Paint

        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(25, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' Energy 75 on a 30-pixel width gives 0.375 * 30 = 11.25, which CInt rounds to
                    ' 11.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 24) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' Ammo 7 on a 30-pixel width gives 26.25, rounded to 26, four pixels short of
                    ' the full bar.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 24) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField775
#Region "PictureBoxField776"
    ''' <summary>
    ''' Handles cell (25, 25), the box numbered 25 * 30 + 25 + 1 = 776.
    ''' </summary>
    Private Sub PictureBoxField776_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField776.Paint

        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(25, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' Half energy, 100, on a 32-pixel side gives exactly 15 of the 30 pixels, so
                    ' the lime and maroon parts are equal.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 25) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' Ammo 4 on the same side gives 4 / 8 * 30 = 15, so half of the ammo scale
                    ' also draws half the width.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 25) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField776
#Region "PictureBoxField777"
    ''' <summary>
    ''' Paints cell (25, 26). Ending without drawing is harmless, because the PictureBox has already
    ''' painted its image before raising Paint.
    ''' </summary>
    Private Sub PictureBoxField777_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField777.Paint

        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(25, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' With FieldSideLength 24 the full width is 22, so Energy 150 gives 16.5,
                    ' which CInt rounds to the even 16.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 26) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' On that 22-pixel width Ammo 5 gives 13.75, rounded to 14. The ammo row lies
                    ' at y 20 to 22 and the energy row at y 16 to 18.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 26) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField777
#Region "PictureBoxField778"
    ''' <summary>
    ''' Handler for cell (25, 27); 25 * 30 + 27 + 1 = 778.
    ''' </summary>
    Private Sub PictureBoxField778_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField778.Paint

        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(25, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' Energy 25 on a 30-pixel width gives 3.75, rounded to 4 pixels of lime.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 27) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 27) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    ' The maroon fill always spans the full side - 2 width regardless of Energy.
                    ' It marks the 200 level that the lime bar is measured against.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField778
#Region "PictureBoxField779"
    ''' <summary>
    ''' Paints cell (25, 28), box 25 * 30 + 28 + 1 = 779.
    ''' </summary>
    Private Sub PictureBoxField779_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField779.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(25, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' Energy 60 on a 40-pixel side, width 38, gives 11.4, which CInt rounds to 11.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 28) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' Ammo 6 on that 38-pixel width gives 28.5, which rounds to the even 28.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 28) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField779
#Region "PictureBoxField780"
    ''' <summary>
    ''' Paints cell (25, 29), the last column of row 25. 25 * 30 + 29 + 1 = 780, and the next box,
    ''' 781, moves to row 26, column 0.
    ''' </summary>
    Private Sub PictureBoxField780_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField780.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(25, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' Energy 180 on a 30-pixel width gives 27 pixels of lime and 3 of maroon.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(25, 29) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(25, 29) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField780
#Region "PictureBoxField781"
    ''' <summary>
    ''' First handler here for row 26. Box 781 reads column 0, since 26 * 30 + 0 + 1 = 781.
    ''' </summary>
    Private Sub PictureBoxField781_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField781.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            ' Moving to a new row changes only the first index. The setting check, the twelve
            ' codes and the geometry stay the same.
            Select Case script.FieldState(26, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' Energy 160 on a 32-pixel side gives 160 / 200 * 30 = 24 pixels of lime and 6
                    ' of maroon.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(26, 0) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(26, 0) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField781
#Region "PictureBoxField782"
    ''' <summary>
    ''' Handles cell (26, 1), box 26 * 30 + 1 + 1 = 782.
    ''' </summary>
    Private Sub PictureBoxField782_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField782.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(26, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' Energy 5 on a 30-pixel width gives 0.75, which CInt rounds up to 1, so a
                    ' small positive energy can still show a single lime pixel.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(26, 1) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(26, 1) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField782
#Region "PictureBoxField783"
    ''' <summary>
    ''' Cell (26, 2) handler; 26 * 30 + 2 + 1 = 783.
    ''' </summary>
    Private Sub PictureBoxField783_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField783.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(26, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' Energy 3 on a 30-pixel width gives 0.45, which rounds to 0. No lime is
                    ' drawn, and the energy bar looks the same as at Energy 0.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(26, 2) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(26, 2) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    ' The yellow fill covers rows side - 4 to side - 2, so the bottom pixel row,
                    ' side - 1, is not painted by this handler.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField783
#Region "PictureBoxField784"
    ''' <summary>
    ''' Paints cell (26, 3), box 26 * 30 + 3 + 1 = 784.
    ''' </summary>
    Private Sub PictureBoxField784_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField784.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(26, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(26, 3) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' Ammo divided by 8 uses the same Double arithmetic as energy, so Ammo 1 on a
                    ' 30-pixel width gives 3.75 and draws 4 pixels.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(26, 3) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField784
#Region "PictureBoxField785"
    ''' <summary>
    ''' Cell (26, 4) handler; 26 * 30 + 4 + 1 = 785.
    ''' </summary>
    Private Sub PictureBoxField785_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField785.Paint

        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(26, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' With FieldSideLength 36 the full width is 34, and Energy 100 gives exactly
                    ' 17 pixels.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(26, 4) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(26, 4) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField785
#Region "PictureBoxField786"
    ''' <summary>
    ''' Paints cell (26, 5), box 26 * 30 + 5 + 1 = 786.
    ''' </summary>
    Private Sub PictureBoxField786_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField786.Paint

        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(26, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' With FieldSideLength 28 the full width is 26. Energy 50 gives 6.5, which
                    ' rounds to the even 6, and Energy 150 gives 19.5, which rounds to 20.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(26, 5) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(26, 5) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField786
#Region "PictureBoxField787"
    ''' <summary>
    ''' Handler for cell (26, 6); 26 * 30 + 6 + 1 = 787.
    ''' </summary>
    Private Sub PictureBoxField787_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField787.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(26, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(26, 6) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' Ammo 2 on a 32-pixel side gives 2 / 8 * 30 = 7.5, which rounds to the even
                    ' 8.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(26, 6) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField787
#Region "PictureBoxField788"
    ''' <summary>
    ''' Paints cell (26, 7), the last box in this group; 26 * 30 + 7 + 1 = 788.
    ''' </summary>
    Private Sub PictureBoxField788_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField788.Paint


        'MINI, ステータスバーを表示する設定の時は...
        If script.MiniUnitInfoOn = True Then

            ' The state, energy and ammo reads all use (26, 7), and keeping them identical is what
            ' ties the bars to this box.
            Select Case script.FieldState(26, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'ユニットが存在するマスの場合、以下の処理に進む

                    Dim rectangle_maxEnegy As New Rectangle(1 _
                                                        , script.FieldSideLength - 2 * 4 _
                                                        , script.FieldSideLength - 2 * 1 _
                                                        , 2 + 1)
                    ' Energy 175 on a 30-pixel width gives 0.875 * 30 = 26.25, which CInt rounds
                    ' to 26.
                    Dim rectangle_energy As New Rectangle(1 _
                                                       , script.FieldSideLength - 2 * 4 _
                                                       , CInt((script.Energy(26, 7) / 200 * (script.FieldSideLength - 2 * 1))) _
                                                       , 2 + 1)
                    ' Ammo 8 gives 8 / 8 * 30 = 30, exactly the maroon width, so a full ammo bar
                    ' ends at the same column as the energy background.
                    Dim rectangle_ammo As New Rectangle(1 _
                                                     , script.FieldSideLength - 2 * 2 _
                                                     , CInt((script.Ammo(26, 7) / 8 * (script.FieldSideLength - 2 * 1))) _
                                                     , 2 + 1)

                    ' Maroon first, lime over it, then yellow on its own row: every handler here
                    ' uses this order, so the overlay layout is identical in every cell.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangle_maxEnegy) 'エネルギーMaxを表示
                    e.Graphics.FillRectangle(Brushes.Lime, rectangle_energy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangle_ammo)

            End Select


        End If 'ミニステータスバーを描画するなら...


    End Sub
#End Region 'PictureBoxField788
#End Region 'Efect B
#End Region '方面選択＋兵器・主将カード入力. (DVICE面)
#End Region 'DO 矩形をPictureBoxに描画する処理
#End Region 'FUNCTION 描画

#End Region 'FUNCTION 協力度

End Class
