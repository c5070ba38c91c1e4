' Fills in and places a unit information popup for one board cell. It reads the shared per-cell
' arrays FieldState, UnitClass, Energy and Ammo, along with the Language setting and the scale
' factor sf2. ShowUnitInfo writes into FormUnitInfo's controls: the name label's text and colour,
' the energy bar's width and the visibility of eight ammo icons. It then sizes and positions the
' form from the Field rectangles. Only twelve FieldState values bring the popup up, and any other
' value hides it.
Partial Module script


    'graphics variables



    Public Sub ShowUnitInfo(Col, Row)

        'control
        If (FieldState(Col, Row) = 1 _
            Or FieldState(Col, Row) = 2 _
            Or FieldState(Col, Row) = 4 _
            Or FieldState(Col, Row) = 5 _
            Or FieldState(Col, Row) = 7 _
            Or FieldState(Col, Row) = 8 _
            Or FieldState(Col, Row) = 10 _
            Or FieldState(Col, Row) = 11 _
            Or FieldState(Col, Row) = 16 _
            Or FieldState(Col, Row) = 17 _
            Or FieldState(Col, Row) = 18 _
            Or FieldState(Col, Row) = 19) Then

            ' Within the twelve accepted states, 1, 2, 4, 5, 16 and 17 give the name one colour
            ' and 7, 8, 10, 11, 18 and 19 give it the other. The colours are OLE values, which
            ' FromOle turns into Color.
            If FieldState(Col, Row) = 1 _
            Or FieldState(Col, Row) = 2 _
            Or FieldState(Col, Row) = 4 _
            Or FieldState(Col, Row) = 5 _
            Or FieldState(Col, Row) = 16 _
            Or FieldState(Col, Row) = 17 _
            Then FormUnitInfo.LabelUnitName.ForeColor = ColorTranslator.FromOle(12582912) Else _
            FormUnitInfo.LabelUnitName.ForeColor = ColorTranslator.FromOle(192)


            'Unit's name
            Select Case UnitClass(Col, Row)
                ' Each class picks a resource family, and the suffix 0 to 3 follows the Language
                ' order German, English, French, Italian. A class or language not listed here
                ' leaves the label holding the previous unit's name.
                Case UnitClasses.FootAttacker
                    Select Case Language
                        Case Languages.German : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassFA0
                        Case Languages.English : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassFA1
                        Case Languages.French : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassFA2
                        Case Languages.Italian : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassFA3
                    End Select
                Case UnitClasses.MotorizedAttacker
                    Select Case Language
                        Case Languages.German : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassMA0
                        Case Languages.English : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassMA1
                        Case Languages.French : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassMA2
                        Case Languages.Italian : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassMA3
                    End Select
                Case UnitClasses.SuperfastAttacker
                    Select Case Language
                        Case Languages.German : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassSA0
                        Case Languages.English : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassSA1
                        Case Languages.French : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassSA2
                        Case Languages.Italian : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassSA3
                    End Select
                Case UnitClasses.FootDefender
                    Select Case Language
                        Case Languages.German : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassFD0
                        Case Languages.English : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassFD1
                        Case Languages.French : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassFD2
                        Case Languages.Italian : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassFD3
                    End Select
                Case UnitClasses.MotorizedDefender
                    Select Case Language
                        Case Languages.German : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassMD0
                        Case Languages.English : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassMD1
                        Case Languages.French : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassMD2
                        Case Languages.Italian : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassMD3
                    End Select
                Case UnitClasses.RocketDefender
                    Select Case Language
                        Case Languages.German : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassRD0
                        Case Languages.English : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassRD1
                        Case Languages.French : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassRD2
                        Case Languages.Italian : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassRD3
                    End Select
                Case UnitClasses.Transporter
                    Select Case Language
                        Case Languages.German : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassT0
                        Case Languages.English : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassT1
                        Case Languages.French : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassT2
                        Case Languages.Italian : FormUnitInfo.LabelUnitName.Text = My.Resources.UnitClassT3
                    End Select


            End Select


            'energy
            FormUnitInfo.PictureBoxEnergy.Width = Energy(Col, Row) * sf2

            'ammo
            If Ammo(Col, Row) > 0 Then FormUnitInfo.PictureBoxAmmo1.Show() Else FormUnitInfo.PictureBoxAmmo1.Hide()
            ' Icon n is shown when Ammo exceeds n-1, so the icons form a row as long as the ammo
            ' count. With Ammo 3, icons 1 to 3 show and 4 to 8 hide. A count of zero or less hides
            ' all of them, and a count above 8 still shows only eight.
            If Ammo(Col, Row) > 1 Then FormUnitInfo.PictureBoxAmmo2.Show() Else FormUnitInfo.PictureBoxAmmo2.Hide()
            If Ammo(Col, Row) > 2 Then FormUnitInfo.PictureBoxAmmo3.Show() Else FormUnitInfo.PictureBoxAmmo3.Hide()
            If Ammo(Col, Row) > 3 Then FormUnitInfo.PictureBoxAmmo4.Show() Else FormUnitInfo.PictureBoxAmmo4.Hide()
            If Ammo(Col, Row) > 4 Then FormUnitInfo.PictureBoxAmmo5.Show() Else FormUnitInfo.PictureBoxAmmo5.Hide()
            If Ammo(Col, Row) > 5 Then FormUnitInfo.PictureBoxAmmo6.Show() Else FormUnitInfo.PictureBoxAmmo6.Hide()
            If Ammo(Col, Row) > 6 Then FormUnitInfo.PictureBoxAmmo7.Show() Else FormUnitInfo.PictureBoxAmmo7.Hide()
            If Ammo(Col, Row) > 7 Then FormUnitInfo.PictureBoxAmmo8.Show() Else FormUnitInfo.PictureBoxAmmo8.Hide()

            ' X interpolates linearly with the cell's offset from Field(0,0). At offset 0 the
            ' form's left edge matches Field(0,0).left. At offset 59*FieldSideLength its right
            ' edge lands 60*FieldSideLength from Field(0,0).left. For example, FieldSideLength 16
            ' and sf2 1 give width 201, and an offset of 944 gives X = Field(0,0).left + 759. The
            ' top sits one field below the cell's top edge.
            FormUnitInfo.SetBounds((60 * FieldSideLength - 200 * sf2 - 1) * (Field(Col, Row).left - Field(0, 0).left) / (59 * FieldSideLength) + Field(0, 0).left, _
                                   Field(Col, Row).top + FieldSideLength, _
                                   200 * sf2 + 1, _
                                   48 * sf2)

            ' Show comes only after the text, bar, icons and bounds are set, so the form appears
            ' already filled for this cell.
            FormUnitInfo.Show()
            ' As with the base info: the board takes the key focus back from the popup.
            FormGame.Focus()

        Else
            ' States outside the list hide the popup, so information from the last unit cell does
            ' not linger over an empty or other cell.
            FormUnitInfo.Hide()
        End If
    End Sub



End Module
