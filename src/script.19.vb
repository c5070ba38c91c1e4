' Rebuilds every per-side statistic from the 60 by 30 FieldState grid and shows it on FormGame's
' status controls. It zeroes the module-level totals. A first scan counts cells, units and bases
' and sums ammo, defence, mobility, energy and coordinates, and per-sector counts become resource
' increases. A second scan values units for the advantage split. Labels, bar widths, base images,
' the star and the capitulation label are then set from those totals. The totals are shared module
' fields, so they hold this call's values until the next refresh.
Imports System.Drawing
Imports System.Media

Partial Module script
    ''' <summary>
    ''' Every total is rebuilt from FieldState, Ammo, Energy, UnitClass and the base Resources
    ''' rather than updated step by step, so the shown figures are current only as of the latest
    ''' call. The four centre fields, and the visibility of any control a path does not touch, carry
    ''' over from earlier calls.
    ''' </summary>
    Public Sub RefreshStatus()

        ' Determine forces on the battlefield
        NumberOfBlueBases = 0
        NumberOfRedBases = 0
        NumberOfBlueAttackers = 0
        NumberOfRedAttackers = 0
        NumberOfBlueDefenders = 0
        NumberOfRedDefenders = 0
        NumberOfBlueTransporters = 0
        NumberOfBlueResources = 0
        NumberOfRedResources = 0
        NumberOfBlueFields = 0
        BlueResourceIncrease = 0
        NumberOfRedFields = 0
        RedResourceIncrease = 0
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        ' The eight sector slots first collect raw cell counts and are later overwritten in place
        ' with scaled increases, so both uses depend on this reset.
        For i = 0 To 7
            NumberOfBlueEffectiveFields(i) = 0
            NumberOfRedEffectiveFields(i) = 0
        Next i
        BlueOffensivePotential = 0
        RedOffensivePotential = 0
        BlueDefensivePotential = 0
        RedDefensivePotential = 0
        BlueMobility = 0
        RedMobility = 0
        BlueEnergy = 0
        RedEnergy = 0
        BlueEffectiveResources = 0
        RedEffectiveResources = 0
        ' Coordinate sums for the centre of each side are kept local; only the averaged results at
        ' the end are stored in the module.
        Dim BlueCenterX As Integer = 0
        Dim BlueCenterY As Integer = 0
        Dim RedCenterX As Integer = 0
        Dim RedCenterY As Integer = 0
        ' i runs over the 60 columns and j over the 30 rows, the index order used to read
        ' FieldState, Ammo, Energy and UnitClass.
        For i = 0 To 59
            For j = 0 To 29
                ' Codes split by side: 0, 14, 1, 2 and 16 count as blue cells and 3, 4, 5 and 17
                ' as blue bases; 6, 15, 18, 7 and 8 count as red cells and 9, 19, 10 and 11 as red
                ' bases. Any other code, such as 12 or 13, matches no case and adds to nothing.
                Select Case FieldState(i, j)
                    Case 0, 14
                        NumberOfBlueFields = NumberOfBlueFields + 1
                        BlueCenterX = BlueCenterX + i
                        BlueCenterY = BlueCenterY + j
                    Case 1
                        NumberOfBlueFields = NumberOfBlueFields + 1
                        NumberOfBlueAttackers = NumberOfBlueAttackers + 1
                        ' Each addition is rounded by CInt, which rounds halves to even, so a unit
                        ' with Ammo 1 adds 12 rather than 12.5 and one with Ammo 3 adds 38. Only
                        ' attacker codes add offensive potential, but the later average divides by
                        ' attackers plus defenders.
                        BlueOffensivePotential = CInt(BlueOffensivePotential + 12.5 * Ammo(i, j))
                        BlueDefensivePotential += GetDefensivePotential(UnitClass(i, j))
                        BlueMobility += GetMobility(UnitClass(i, j))
                        ' Energy is summed at half value, so the average later compared against
                        ' 100 is half the mean Energy of the units.
                        BlueEnergy = CInt(BlueEnergy + Energy(i, j) / 2)
                        BlueCenterX = BlueCenterX + i
                        BlueCenterY = BlueCenterY + j
                    Case 2
                        NumberOfBlueFields = NumberOfBlueFields + 1
                        NumberOfBlueDefenders = NumberOfBlueDefenders + 1
                        BlueDefensivePotential += GetDefensivePotential(UnitClass(i, j))
                        BlueMobility += GetMobility(UnitClass(i, j))
                        BlueEnergy = CInt(BlueEnergy + Energy(i, j) / 2)
                        BlueCenterX = BlueCenterX + i
                        BlueCenterY = BlueCenterY + j
                    ' Base cells add their stored resources, looked up through GetBaseNumber, to
                    ' the side's resource total. Bases are counted apart from cells, which is why
                    ' the territory percentage and the centres add both counts.
                    Case 3
                        NumberOfBlueBases = NumberOfBlueBases + 1
                        NumberOfBlueResources = NumberOfBlueResources + CInt(Resources(GetBaseNumber(i, j)))
                        BlueCenterX = BlueCenterX + i
                        BlueCenterY = BlueCenterY + j
                    ' Codes 4 and 5, and their red counterparts 10 and 11, hold a unit on a base,
                    ' so they count as a base and as a unit at once.
                    Case 4
                        NumberOfBlueBases = NumberOfBlueBases + 1
                        NumberOfBlueAttackers = NumberOfBlueAttackers + 1
                        NumberOfBlueResources = NumberOfBlueResources + CInt(Resources(GetBaseNumber(i, j)))
                        BlueOffensivePotential = CInt(BlueOffensivePotential + 12.5 * Ammo(i, j))
                        BlueDefensivePotential += GetDefensivePotential(UnitClass(i, j))
                        BlueMobility += GetMobility(UnitClass(i, j))
                        BlueEnergy = CInt(BlueEnergy + Energy(i, j) / 2)
                        BlueCenterX = BlueCenterX + i
                        BlueCenterY = BlueCenterY + j
                    Case 5
                        NumberOfBlueBases = NumberOfBlueBases + 1
                        NumberOfBlueDefenders = NumberOfBlueDefenders + 1
                        NumberOfBlueResources = NumberOfBlueResources + CInt(Resources(GetBaseNumber(i, j)))
                        BlueDefensivePotential += GetDefensivePotential(UnitClass(i, j))
                        BlueMobility += GetMobility(UnitClass(i, j))
                        BlueEnergy = CInt(BlueEnergy + Energy(i, j) / 2)
                        BlueCenterX = BlueCenterX + i
                        BlueCenterY = BlueCenterY + j
                    Case 6, 15, 18
                        NumberOfRedFields = NumberOfRedFields + 1
                        RedCenterX = RedCenterX + i
                        RedCenterY = RedCenterY + j
                    Case 7
                        NumberOfRedFields = NumberOfRedFields + 1
                        NumberOfRedAttackers = NumberOfRedAttackers + 1
                        RedOffensivePotential = CInt(RedOffensivePotential + 12.5 * Ammo(i, j))
                        RedDefensivePotential += GetDefensivePotential(UnitClass(i, j))
                        RedMobility += GetMobility(UnitClass(i, j))
                        RedEnergy = CInt(RedEnergy + Energy(i, j) / 2)
                        RedCenterX = RedCenterX + i
                        RedCenterY = RedCenterY + j
                    Case 8
                        NumberOfRedFields = NumberOfRedFields + 1
                        NumberOfRedDefenders = NumberOfRedDefenders + 1
                        RedDefensivePotential += GetDefensivePotential(UnitClass(i, j))
                        RedMobility += GetMobility(UnitClass(i, j))
                        RedEnergy = CInt(RedEnergy + Energy(i, j) / 2)
                        RedCenterX = RedCenterX + i
                        RedCenterY = RedCenterY + j
                    ' Codes 9 and 19 both count as red bases without adding to any unit total.
                    Case 9, 19
                        NumberOfRedBases = NumberOfRedBases + 1
                        NumberOfRedResources = NumberOfRedResources + CInt(Resources(GetBaseNumber(i, j)))
                        RedCenterX = RedCenterX + i
                        RedCenterY = RedCenterY + j
                    Case 10
                        NumberOfRedBases = NumberOfRedBases + 1
                        NumberOfRedAttackers = NumberOfRedAttackers + 1
                        NumberOfRedResources = NumberOfRedResources + CInt(Resources(GetBaseNumber(i, j)))
                        RedOffensivePotential = CInt(RedOffensivePotential + 12.5 * Ammo(i, j))
                        RedDefensivePotential += GetDefensivePotential(UnitClass(i, j))
                        RedMobility += GetMobility(UnitClass(i, j))
                        RedEnergy = CInt(RedEnergy + Energy(i, j) / 2)
                        RedCenterX = RedCenterX + i
                        RedCenterY = RedCenterY + j
                    Case 11
                        NumberOfRedBases = NumberOfRedBases + 1
                        NumberOfRedDefenders = NumberOfRedDefenders + 1
                        NumberOfRedResources = NumberOfRedResources + CInt(Resources(GetBaseNumber(i, j)))
                        RedDefensivePotential += GetDefensivePotential(UnitClass(i, j))
                        RedMobility += GetMobility(UnitClass(i, j))
                        RedEnergy = CInt(RedEnergy + Energy(i, j) / 2)
                        RedCenterX = RedCenterX + i
                        RedCenterY = RedCenterY + j
                    ' Codes 16 and 17 raise the transporter count and the cell or base count but
                    ' add nothing to the potentials, energy or unit counts, so they do not move
                    ' the averaged bars.
                    Case 16
                        NumberOfBlueFields = NumberOfBlueFields + 1
                        NumberOfBlueTransporters = NumberOfBlueTransporters + 1
                        BlueCenterX = BlueCenterX + i
                        BlueCenterY = BlueCenterY + j
                    Case 17
                        NumberOfBlueBases = NumberOfBlueBases + 1
                        NumberOfBlueTransporters = NumberOfBlueTransporters + 1
                        NumberOfBlueResources = NumberOfBlueResources + CInt(Resources(GetBaseNumber(i, j)))
                        BlueCenterX = BlueCenterX + i
                        BlueCenterY = BlueCenterY + j
                End Select
                ' The grid is split into eight 15 by 15 sectors: four column bands times two row
                ' bands, numbered 2 times the column band plus the row band, so cell (20, 18) is
                ' in sector 3. A side's plain cells in a sector count only while the sector's
                ' centre cell holds one of that side's base codes.
                If (i >= 0) And (i <= 14) And (j >= 0) And (j <= 14) Then
                    ' Base codes, including the centre's own, are not in the counted list, so at
                    ' most 224 of a sector's 225 cells can count.
                    If ((FieldState(i, j) = 0) Or (FieldState(i, j) = 1) Or (FieldState(i, j) = 2) Or (FieldState(i, j) = 14) Or (FieldState(i, j) = 16)) _
                    AndAlso ((FieldState(7, 7) = 3) Or (FieldState(7, 7) = 4) Or (FieldState(7, 7) = 5) Or (FieldState(7, 7) = 17)) Then
                        NumberOfBlueEffectiveFields(0) = NumberOfBlueEffectiveFields(0) + 1
                    End If
                    ' Red mirrors the blue test, using its cell codes 6, 7, 8, 15 and 18 and base
                    ' codes 9, 10, 11 and 19 at the same centre.
                    If ((FieldState(i, j) = 6) Or (FieldState(i, j) = 7) Or (FieldState(i, j) = 8) Or (FieldState(i, j) = 15) Or (FieldState(i, j) = 18)) _
                    AndAlso ((FieldState(7, 7) = 9) Or (FieldState(7, 7) = 10) Or (FieldState(7, 7) = 11) Or (FieldState(7, 7) = 19)) Then
                        NumberOfRedEffectiveFields(0) = NumberOfRedEffectiveFields(0) + 1
                    End If
                End If
                ' Each later block repeats the test for its own ranges, with centres (7, 22), (22,
                ' 7), (22, 22), (37, 7), (37, 22), (52, 7) and (52, 22) for sectors 1 to 7. The
                ' ranges do not overlap, so every cell lands in exactly one sector.
                If (i >= 0) And (i <= 14) And (j >= 15) And (j <= 29) Then
                    If ((FieldState(i, j) = 0) Or (FieldState(i, j) = 1) Or (FieldState(i, j) = 2) Or (FieldState(i, j) = 14) Or (FieldState(i, j) = 16)) _
                    AndAlso ((FieldState(7, 22) = 3) Or (FieldState(7, 22) = 4) Or (FieldState(7, 22) = 5) Or (FieldState(7, 22) = 17)) Then
                        NumberOfBlueEffectiveFields(1) = NumberOfBlueEffectiveFields(1) + 1
                    End If
                    If ((FieldState(i, j) = 6) Or (FieldState(i, j) = 7) Or (FieldState(i, j) = 8) Or (FieldState(i, j) = 15) Or (FieldState(i, j) = 18)) _
                    AndAlso ((FieldState(7, 22) = 9) Or (FieldState(7, 22) = 10) Or (FieldState(7, 22) = 11) Or (FieldState(7, 22) = 19)) Then
                        NumberOfRedEffectiveFields(1) = NumberOfRedEffectiveFields(1) + 1
                    End If
                End If
                If (i >= 15) And (i <= 29) And (j >= 0) And (j <= 14) Then
                    If ((FieldState(i, j) = 0) Or (FieldState(i, j) = 1) Or (FieldState(i, j) = 2) Or (FieldState(i, j) = 14) Or (FieldState(i, j) = 16)) _
                    AndAlso ((FieldState(22, 7) = 3) Or (FieldState(22, 7) = 4) Or (FieldState(22, 7) = 5) Or (FieldState(22, 7) = 17)) Then
                        NumberOfBlueEffectiveFields(2) = NumberOfBlueEffectiveFields(2) + 1
                    End If
                    If ((FieldState(i, j) = 6) Or (FieldState(i, j) = 7) Or (FieldState(i, j) = 8) Or (FieldState(i, j) = 15) Or (FieldState(i, j) = 18)) _
                    AndAlso ((FieldState(22, 7) = 9) Or (FieldState(22, 7) = 10) Or (FieldState(22, 7) = 11) Or (FieldState(22, 7) = 19)) Then
                        NumberOfRedEffectiveFields(2) = NumberOfRedEffectiveFields(2) + 1
                    End If
                End If
                If (i >= 15) And (i <= 29) And (j >= 15) And (j <= 29) Then
                    If ((FieldState(i, j) = 0) Or (FieldState(i, j) = 1) Or (FieldState(i, j) = 2) Or (FieldState(i, j) = 14) Or (FieldState(i, j) = 16)) _
                    AndAlso ((FieldState(22, 22) = 3) Or (FieldState(22, 22) = 4) Or (FieldState(22, 22) = 5) Or (FieldState(22, 22) = 17)) Then
                        NumberOfBlueEffectiveFields(3) = NumberOfBlueEffectiveFields(3) + 1
                    End If
                    If ((FieldState(i, j) = 6) Or (FieldState(i, j) = 7) Or (FieldState(i, j) = 8) Or (FieldState(i, j) = 15) Or (FieldState(i, j) = 18)) _
                    AndAlso ((FieldState(22, 22) = 9) Or (FieldState(22, 22) = 10) Or (FieldState(22, 22) = 11) Or (FieldState(22, 22) = 19)) Then
                        NumberOfRedEffectiveFields(3) = NumberOfRedEffectiveFields(3) + 1
                    End If
                End If
                If (i >= 30) And (i <= 44) And (j >= 0) And (j <= 14) Then
                    If ((FieldState(i, j) = 0) Or (FieldState(i, j) = 1) Or (FieldState(i, j) = 2) Or (FieldState(i, j) = 14) Or (FieldState(i, j) = 16)) _
                    AndAlso ((FieldState(37, 7) = 3) Or (FieldState(37, 7) = 4) Or (FieldState(37, 7) = 5) Or (FieldState(37, 7) = 17)) Then
                        NumberOfBlueEffectiveFields(4) = NumberOfBlueEffectiveFields(4) + 1
                    End If
                    If ((FieldState(i, j) = 6) Or (FieldState(i, j) = 7) Or (FieldState(i, j) = 8) Or (FieldState(i, j) = 15) Or (FieldState(i, j) = 18)) _
                    AndAlso ((FieldState(37, 7) = 9) Or (FieldState(37, 7) = 10) Or (FieldState(37, 7) = 11) Or (FieldState(37, 7) = 19)) Then
                        NumberOfRedEffectiveFields(4) = NumberOfRedEffectiveFields(4) + 1
                    End If
                End If
                If (i >= 30) And (i <= 44) And (j >= 15) And (j <= 29) Then
                    If ((FieldState(i, j) = 0) Or (FieldState(i, j) = 1) Or (FieldState(i, j) = 2) Or (FieldState(i, j) = 14) Or (FieldState(i, j) = 16)) _
                    AndAlso ((FieldState(37, 22) = 3) Or (FieldState(37, 22) = 4) Or (FieldState(37, 22) = 5) Or (FieldState(37, 22) = 17)) Then
                        NumberOfBlueEffectiveFields(5) = NumberOfBlueEffectiveFields(5) + 1
                    End If
                    If ((FieldState(i, j) = 6) Or (FieldState(i, j) = 7) Or (FieldState(i, j) = 8) Or (FieldState(i, j) = 15) Or (FieldState(i, j) = 18)) _
                    AndAlso ((FieldState(37, 22) = 9) Or (FieldState(37, 22) = 10) Or (FieldState(37, 22) = 11) Or (FieldState(37, 22) = 19)) Then
                        NumberOfRedEffectiveFields(5) = NumberOfRedEffectiveFields(5) + 1
                    End If
                End If
                If (i >= 45) And (i <= 59) And (j >= 0) And (j <= 14) Then
                    If ((FieldState(i, j) = 0) Or (FieldState(i, j) = 1) Or (FieldState(i, j) = 2) Or (FieldState(i, j) = 14) Or (FieldState(i, j) = 16)) _
                    AndAlso ((FieldState(52, 7) = 3) Or (FieldState(52, 7) = 4) Or (FieldState(52, 7) = 5) Or (FieldState(52, 7) = 17)) Then
                        NumberOfBlueEffectiveFields(6) = NumberOfBlueEffectiveFields(6) + 1
                    End If
                    If ((FieldState(i, j) = 6) Or (FieldState(i, j) = 7) Or (FieldState(i, j) = 8) Or (FieldState(i, j) = 15) Or (FieldState(i, j) = 18)) _
                    AndAlso ((FieldState(52, 7) = 9) Or (FieldState(52, 7) = 10) Or (FieldState(52, 7) = 11) Or (FieldState(52, 7) = 19)) Then
                        NumberOfRedEffectiveFields(6) = NumberOfRedEffectiveFields(6) + 1
                    End If
                End If
                If (i >= 45) And (i <= 59) And (j >= 15) And (j <= 29) Then
                    If ((FieldState(i, j) = 0) Or (FieldState(i, j) = 1) Or (FieldState(i, j) = 2) Or (FieldState(i, j) = 14) Or (FieldState(i, j) = 16)) _
                    AndAlso ((FieldState(52, 22) = 3) Or (FieldState(52, 22) = 4) Or (FieldState(52, 22) = 5) Or (FieldState(52, 22) = 17)) Then
                        NumberOfBlueEffectiveFields(7) = NumberOfBlueEffectiveFields(7) + 1
                    End If
                    If ((FieldState(i, j) = 6) Or (FieldState(i, j) = 7) Or (FieldState(i, j) = 8) Or (FieldState(i, j) = 15) Or (FieldState(i, j) = 18)) _
                    AndAlso ((FieldState(52, 22) = 9) Or (FieldState(52, 22) = 10) Or (FieldState(52, 22) = 11) Or (FieldState(52, 22) = 19)) Then
                        NumberOfRedEffectiveFields(7) = NumberOfRedEffectiveFields(7) + 1
                    End If
                End If
            Next j
        Next i
        ' Raw counts are replaced by their square divided by 501.76, truncated, so growth is
        ' quadratic. A full sector of 224 counted cells gives 50176 / 501.76 = 100, half of it
        ' (112) gives 25, and 22 cells give 0.
        For i = 0 To 7
            NumberOfBlueEffectiveFields(i) = CInt(Int(NumberOfBlueEffectiveFields(i) ^ 2 / 501.76))
            If OnePlayerMode Then
                ' In one-player mode red's value is multiplied by 1 + (DifficultyLevel - 1) / 10
                ' before truncation, so with DifficultyLevel 3 a full sector gives 120 instead of
                ' 100. The exponent binds before the multiplication, so only the count is squared.
                NumberOfRedEffectiveFields(i) = CInt(Int((1 + (DifficultyLevel - 1) / 10) * NumberOfRedEffectiveFields(i) ^ 2 / 501.76))
            Else
                NumberOfRedEffectiveFields(i) = CInt(Int(NumberOfRedEffectiveFields(i) ^ 2 / 501.76))
            End If
        Next i
        ' The per-turn increase shown beside each side's resources is the sum of its eight scaled
        ' sector values, so a sector whose centre is not that side's base adds nothing.
        BlueResourceIncrease = NumberOfBlueEffectiveFields(0) + NumberOfBlueEffectiveFields(1) + NumberOfBlueEffectiveFields(2) + NumberOfBlueEffectiveFields(3) + NumberOfBlueEffectiveFields(4) + NumberOfBlueEffectiveFields(5) + NumberOfBlueEffectiveFields(6) + NumberOfBlueEffectiveFields(7)
        RedResourceIncrease = NumberOfRedEffectiveFields(0) + NumberOfRedEffectiveFields(1) + NumberOfRedEffectiveFields(2) + NumberOfRedEffectiveFields(3) + NumberOfRedEffectiveFields(4) + NumberOfRedEffectiveFields(5) + NumberOfRedEffectiveFields(6) + NumberOfRedEffectiveFields(7)
        ' Sums become averages, and the labels are shown, only when the side has units. Otherwise
        ' all four totals are still 0 from the reset, because only unit codes add to them, and the
        ' bars get zero width.
        If (NumberOfBlueAttackers + NumberOfBlueDefenders) > 0 Then
            FormGame.LabelOBlue.Visible = True
            FormGame.LabelDBlue.Visible = True
            FormGame.LabelMBlue.Visible = True
            FormGame.LabelEBlue.Visible = True
            ' Averages are per unit, attackers and defenders together; each is rounded by CInt
            ' before the next step reads it.
            BlueOffensivePotential = CInt(BlueOffensivePotential / (NumberOfBlueAttackers + NumberOfBlueDefenders))
            BlueDefensivePotential = CInt(BlueDefensivePotential / (NumberOfBlueAttackers + NumberOfBlueDefenders))
            BlueMobility = CInt(BlueMobility / (NumberOfBlueAttackers + NumberOfBlueDefenders))
            BlueEnergy = CInt(BlueEnergy / (NumberOfBlueAttackers + NumberOfBlueDefenders))
            ' Potentials and mobility are scaled by sqrt(1 - (1 - E / 100)^2) of the averaged
            ' energy E. E = 100 keeps them whole, E = 50 keeps about 0.866 of them, and E = 0
            ' brings them to 0. Energy has to be averaged first because the factor reads the
            ' averaged value.
            BlueOffensivePotential = CInt(BlueOffensivePotential * Math.Sqrt(1 - (1 - BlueEnergy / 100) ^ 2))
            BlueDefensivePotential = CInt(BlueDefensivePotential * Math.Sqrt(1 - (1 - BlueEnergy / 100) ^ 2))
            BlueMobility = CInt(BlueMobility * Math.Sqrt(1 - (1 - BlueEnergy / 100) ^ 2))
        Else
            FormGame.LabelOBlue.Visible = False
            FormGame.LabelDBlue.Visible = False
            FormGame.LabelMBlue.Visible = False
            FormGame.LabelEBlue.Visible = False
        End If
        ' Red follows the same averaging and energy scaling as blue.
        If (NumberOfRedAttackers + NumberOfRedDefenders) > 0 Then
            FormGame.LabelORed.Visible = True
            FormGame.LabelDRed.Visible = True
            FormGame.LabelMRed.Visible = True
            FormGame.LabelERed.Visible = True
            RedOffensivePotential = CInt(RedOffensivePotential / (NumberOfRedAttackers + NumberOfRedDefenders))
            RedDefensivePotential = CInt(RedDefensivePotential / (NumberOfRedAttackers + NumberOfRedDefenders))
            RedMobility = CInt(RedMobility / (NumberOfRedAttackers + NumberOfRedDefenders))
            RedEnergy = CInt(RedEnergy / (NumberOfRedAttackers + NumberOfRedDefenders))
            RedOffensivePotential = CInt(RedOffensivePotential * Math.Sqrt(1 - (1 - RedEnergy / 100) ^ 2))
            RedDefensivePotential = CInt(RedDefensivePotential * Math.Sqrt(1 - (1 - RedEnergy / 100) ^ 2))
            RedMobility = CInt(RedMobility * Math.Sqrt(1 - (1 - RedEnergy / 100) ^ 2))
        Else
            FormGame.LabelORed.Visible = False
            FormGame.LabelDRed.Visible = False
            FormGame.LabelMRed.Visible = False
            FormGame.LabelERed.Visible = False
        End If
        ' Assess relative strength of blue and red
        BlueEffectiveResources = BlueEffectiveResources + NumberOfBlueResources
        RedEffectiveResources = RedEffectiveResources + NumberOfRedResources
        ' In this second full scan j runs over the columns and k over the rows. Codes 16, 17, 18
        ' and 19 are valued as units here, even though the first scan gave them no unit figures.
        For j = 0 To 59
            For k = 0 To 29
                Select Case FieldState(j, k)
                    Case 1, 2, 4, 5, 16, 17
                        ' Each unit is worth half its Energy plus 10 per Ammo, rounded by CInt;
                        ' Energy 80 and Ammo 3 add 40 + 30 = 70.
                        BlueEffectiveResources = CInt(BlueEffectiveResources + (Energy(j, k) / 2 + 10 * Ammo(j, k)))
                        ' The unit's class then adds its UnitCosts entry minus a fixed amount:
                        ' 140, 160, 180, 100, 100, 100 and 15 for classes 0 to 6. The result can
                        ' be negative, and a class outside 0 to 6 adds only the energy and ammo
                        ' value.
                        Select Case UnitClass(j, k)
                            Case 0
                                BlueEffectiveResources = BlueEffectiveResources + (UnitCosts(0) - 140)
                            Case 1
                                BlueEffectiveResources = BlueEffectiveResources + (UnitCosts(1) - 160)
                            Case 2
                                BlueEffectiveResources = BlueEffectiveResources + (UnitCosts(2) - 180)
                            Case 3
                                BlueEffectiveResources = BlueEffectiveResources + (UnitCosts(3) - 100)
                            Case 4
                                BlueEffectiveResources = BlueEffectiveResources + (UnitCosts(4) - 100)
                            Case 5
                                BlueEffectiveResources = BlueEffectiveResources + (UnitCosts(5) - 100)
                            Case 6
                                BlueEffectiveResources = BlueEffectiveResources + (UnitCosts(6) - 15)
                        End Select
                    ' Red units are valued by the same rule and per-class amounts as blue.
                    Case 7, 8, 10, 11, 18, 19
                        RedEffectiveResources = CInt(RedEffectiveResources + (Energy(j, k) / 2 + 10 * Ammo(j, k)))
                        Select Case UnitClass(j, k)
                            Case 0
                                RedEffectiveResources = RedEffectiveResources + (UnitCosts(0) - 140)
                            Case 1
                                RedEffectiveResources = RedEffectiveResources + (UnitCosts(1) - 160)
                            Case 2
                                RedEffectiveResources = RedEffectiveResources + (UnitCosts(2) - 180)
                            Case 3
                                RedEffectiveResources = RedEffectiveResources + (UnitCosts(3) - 100)
                            Case 4
                                RedEffectiveResources = RedEffectiveResources + (UnitCosts(4) - 100)
                            Case 5
                                RedEffectiveResources = RedEffectiveResources + (UnitCosts(5) - 100)
                            Case 6
                                RedEffectiveResources = RedEffectiveResources + (UnitCosts(6) - 15)
                        End Select
                End Select
            Next k
        Next j
        ' Blue's share is the truncated percentage of the combined effective resources and red
        ' gets the remainder, so the two labels always sum to 100; for example, 300 against 200
        ' gives 60 and 40.
        BlueAdvantage = CInt(Int(100 * BlueEffectiveResources / (BlueEffectiveResources + RedEffectiveResources)))
        RedAdvantage = 100 - BlueAdvantage
        FormGame.LabelBlueAdvantage.Text = CStr(BlueAdvantage)
        FormGame.LabelRedAdvantage.Text = CStr(RedAdvantage)
        ' Images exist for 1 to 8 bases. With 0 the image is cleared and the resource labels are
        ' hidden; with 1 they are shown again. Counts 2 to 8 only swap the image and leave the
        ' labels as they were, and a count above 8 changes nothing here.
        Select Case NumberOfBlueBases
            Case 0
                FormGame.PictureBoxBlueBases.Image = Nothing
                FormGame.LabelBlueResources.Visible = False
                FormGame.LabelBlueResourceIncrease.Visible = False
            Case 1
                FormGame.PictureBoxBlueBases.Image = My.Resources.BlueBase1
                FormGame.LabelBlueResources.Visible = True
                FormGame.LabelBlueResourceIncrease.Visible = True
            Case 2
                FormGame.PictureBoxBlueBases.Image = My.Resources.BlueBase2
            Case 3
                FormGame.PictureBoxBlueBases.Image = My.Resources.BlueBase3
            Case 4
                FormGame.PictureBoxBlueBases.Image = My.Resources.BlueBase4
            Case 5
                FormGame.PictureBoxBlueBases.Image = My.Resources.BlueBase5
            Case 6
                FormGame.PictureBoxBlueBases.Image = My.Resources.BlueBase6
            Case 7
                FormGame.PictureBoxBlueBases.Image = My.Resources.BlueBase7
            Case 8
                FormGame.PictureBoxBlueBases.Image = My.Resources.BlueBase8
        End Select
        ' These texts are written even while the labels are hidden, so they are already current
        ' when a base appears.
        FormGame.LabelBlueResources.Text = CStr(NumberOfBlueResources)
        FormGame.LabelBlueResourceIncrease.Text = "+" + CStr(BlueResourceIncrease)
        ' Counts are zero-padded to three digits; transporters are not part of the unit count.
        FormGame.LabelBlueUnits.Text = Format(NumberOfBlueAttackers + NumberOfBlueDefenders, "000")
        FormGame.LabelBlueAttackers.Text = Format(NumberOfBlueAttackers, "000")
        FormGame.LabelBlueDefenders.Text = Format(NumberOfBlueDefenders, "000")
        ' Each bar is half its value times sf, rounded by CInt, so an offensive potential of 100
        ' gives a width of 50 * sf.
        FormGame.PictureBoxBlueOffensive.Width = CInt(BlueOffensivePotential / 2 * sf)
        FormGame.PictureBoxBlueDefensive.Width = CInt(BlueDefensivePotential / 2 * sf)
        FormGame.PictureBoxBlueMobility.Width = CInt(BlueMobility / 2 * sf)
        FormGame.PictureBoxBlueEnergy.Width = CInt(BlueEnergy / 2 * sf)
        ' Territory share is cells plus bases out of the 1800 grid cells (60 * 30), truncated;
        ' owning 450 shows "25%".
        FormGame.LabelBlueFields.Text = Format(Int((100 * (NumberOfBlueFields + NumberOfBlueBases)) / 1800), "00") + "%"
        FormGame.LabelBlueDestroyed.Text = Format(BlueDestroyed, "000")
        Select Case NumberOfRedBases
            Case 0
                FormGame.PictureBoxRedBases.Image = Nothing
                FormGame.LabelRedResources.Visible = False
                FormGame.LabelRedResourceIncrease.Visible = False
            Case 1
                FormGame.PictureBoxRedBases.Image = My.Resources.RedBase1
                FormGame.LabelRedResources.Visible = True
                FormGame.LabelRedResourceIncrease.Visible = True
            Case 2
                FormGame.PictureBoxRedBases.Image = My.Resources.RedBase2
            Case 3
                FormGame.PictureBoxRedBases.Image = My.Resources.RedBase3
            Case 4
                FormGame.PictureBoxRedBases.Image = My.Resources.RedBase4
            Case 5
                FormGame.PictureBoxRedBases.Image = My.Resources.RedBase5
            Case 6
                FormGame.PictureBoxRedBases.Image = My.Resources.RedBase6
            Case 7
                FormGame.PictureBoxRedBases.Image = My.Resources.RedBase7
            Case 8
                FormGame.PictureBoxRedBases.Image = My.Resources.RedBase8
        End Select
        ' Red's panel mirrors blue's, with the same formats, thresholds and scaling.
        FormGame.LabelRedResources.Text = CStr(NumberOfRedResources)
        FormGame.LabelRedResourceIncrease.Text = "+" + CStr(RedResourceIncrease)
        FormGame.LabelRedUnits.Text = Format(NumberOfRedAttackers + NumberOfRedDefenders, "000")
        FormGame.LabelRedAttackers.Text = Format(NumberOfRedAttackers, "000")
        FormGame.LabelRedDefenders.Text = Format(NumberOfRedDefenders, "000")
        FormGame.PictureBoxRedOffensive.Width = CInt(RedOffensivePotential / 2 * sf)
        FormGame.PictureBoxRedDefensive.Width = CInt(RedDefensivePotential / 2 * sf)
        FormGame.PictureBoxRedMobility.Width = CInt(RedMobility / 2 * sf)
        FormGame.PictureBoxRedEnergy.Width = CInt(RedEnergy / 2 * sf)
        FormGame.LabelRedFields.Text = Format(Int((100 * (NumberOfRedFields + NumberOfRedBases)) / 1800), "00") + "%"
        FormGame.LabelRedDestroyed.Text = Format(RedDestroyed, "000")
        ' When BlueDestroyed exceeds RedDestroyed, the star sits in a 38 by 36 slot at x 10, top
        ' 2, all times sf. Its size is 9.5 and 9 times the square root of the difference d,
        ' centred in the slot, so d = 4 gives 19 by 18 at left (38 - 19) / 2 + 10 = 19.5. From d =
        ' 16 on it fills the slot, which the Else branch sets directly.
        If BlueDestroyed > RedDestroyed Then
            FormGame.PictureBoxStar.Visible = True
            If (BlueDestroyed - RedDestroyed) < 16 Then
                FormGame.PictureBoxStar.SetBounds(CInt(((38 - 9.5 * Math.Sqrt(BlueDestroyed - RedDestroyed)) / 2 + 10) * sf), CInt(((36 - 9 * Math.Sqrt(BlueDestroyed - RedDestroyed)) / 2 + 2) * sf), CInt(9.5 * Math.Sqrt(BlueDestroyed - RedDestroyed) * sf), CInt(9 * Math.Sqrt(BlueDestroyed - RedDestroyed) * sf))
            Else
                FormGame.PictureBoxStar.SetBounds(CInt(10.0F * sf), CInt(2.0F * sf), CInt(19.0F * 2 * sf), CInt(18.0F * 2 * sf))
            End If
        ElseIf RedDestroyed > BlueDestroyed Then
            ' Same sizing as the blue branch, with the slot moved to x 752; equal counts hide the
            ' star.
            FormGame.PictureBoxStar.Visible = True
            If (RedDestroyed - BlueDestroyed) < 16 Then
                FormGame.PictureBoxStar.SetBounds(CInt(((38 - 9.5 * Math.Sqrt(RedDestroyed - BlueDestroyed)) / 2 + 752) * sf), CInt(((36 - 9 * Math.Sqrt(RedDestroyed - BlueDestroyed)) / 2 + 2) * sf), CInt(9.5 * Math.Sqrt(RedDestroyed - BlueDestroyed) * sf), CInt(9 * Math.Sqrt(RedDestroyed - BlueDestroyed) * sf))
            Else
                FormGame.PictureBoxStar.SetBounds(CInt(752.0F * sf), CInt(2.0F * sf), CInt(19.0F * 2 * sf), CInt(18.0F * 2 * sf))
            End If
        Else
            FormGame.PictureBoxStar.Visible = False
        End If
        ' The capitulation label appears when one side's effective resources are more than double
        ' the other's, and only while BlueTurn points at the weaker side: False for a weak red,
        ' True for a weak blue. It is placed at x 690 for red and x 10 for blue. In one-player
        ' mode the red-side label is positioned but its visibility is not changed here; the blue
        ' case shows it in both modes.
        If BlueEffectiveResources > (2 * RedEffectiveResources) Then
            If Not BlueTurn Then
                FormGame.LabelCapitulate.SetBounds(CInt(690.0F * sf), CInt(52.0F * sf), CInt(100.0F * sf), CInt(10.0F * sf))
                If Not OnePlayerMode Then
                    FormGame.LabelCapitulate.Visible = True
                End If
            Else
                FormGame.LabelCapitulate.Visible = False
            End If
        ElseIf RedEffectiveResources > (2 * BlueEffectiveResources) Then
            If BlueTurn Then
                FormGame.LabelCapitulate.SetBounds(CInt(10.0F * sf), CInt(52.0F * sf), CInt(100.0F * sf), CInt(10.0F * sf))
                FormGame.LabelCapitulate.Visible = True
            Else
                FormGame.LabelCapitulate.Visible = False
            End If
        Else
            ' Exact doubling does not trigger the label, because both comparisons are strict.
            FormGame.LabelCapitulate.Visible = False
        End If
        ' Centres are the mean column and row over every cell and base a side owns, rounded by
        ' CInt with halves to even. A side with no cells keeps its previous centre and is never
        ' divided by zero.
        If (NumberOfBlueFields + NumberOfBlueBases) > 0 Then
            BlueCenterCol = CInt(BlueCenterX / (NumberOfBlueFields + NumberOfBlueBases))
        End If
        If (NumberOfBlueFields + NumberOfBlueBases) > 0 Then
            BlueCenterRow = CInt(BlueCenterY / (NumberOfBlueFields + NumberOfBlueBases))
        End If
        If (NumberOfRedFields + NumberOfRedBases) > 0 Then
            RedCenterCol = CInt(RedCenterX / (NumberOfRedFields + NumberOfRedBases))
        End If
        If (NumberOfRedFields + NumberOfRedBases) > 0 Then
            RedCenterRow = CInt(RedCenterY / (NumberOfRedFields + NumberOfRedBases))
        End If
    End Sub

End Module
