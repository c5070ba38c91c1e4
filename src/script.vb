Partial Module script
    Public DifficultyLevel As Integer = 1
    Public ComputerAttributes As Integer = 0
    ''' <summary>
    ''' An upper bound of 7 gives eight entries (0-7), the same size as Resources and both
    ''' EffectiveFields arrays.
    ''' </summary>
    Public BaseAttribute(7) As Integer
    Public MasterDirection As Char
    'MasterDirection: this is (in a one player game) the direction the computer is moving; 
    '                 otherwise the human player is moving
    'EnergyConsumption: this value is necessary for calculating if a unit has enough energy to move/attack etc.: in naval
    '                   fields the energy consumption is higher, so if a unit does something on a field with a naval
    '                   neighbor or on a naval field then it costs more energy. EnergyConsumption contains the
    '                   energy consumption for actions on the centered field.
    Public EnergyConsumption As Integer
    Public FieldNumber As Integer = 1
    Public GameOver As Boolean = False
    Public Language As Integer
    'The first run is used for determining offensive and defensive potentials' maximal values 
    Public FirstRun As Boolean = True
    Public SoundOn As Boolean = True
    'MiniUnitInfoOn determines, whether user is shown a little infobox about a unit in the upper left corner of a field
    Public MiniUnitInfoOn As Boolean = True
    ''' <summary>
    ''' The screen size is read once at startup, so later resolution changes are not picked up.
    ''' Module variables initialize in declaration order, so these two lines must stay above sf, sf2
    ''' and FieldSideLength.
    ''' </summary>
    Public ScreenWidth As Integer = My.Computer.Screen.Bounds.Width
    Public ScreenHeight As Integer = My.Computer.Screen.Bounds.Height
    'sf is scale factor, for 800x600 it is 1, for higher resolutions proportionally higher
    Public sf As Single = ScreenWidth / 800
    ''' <summary>
    ''' sf2 grows more slowly than sf. A 1024-wide screen gives sf 1.28 and sf2 about 1.13, and a
    ''' 1920-wide screen gives sf 2.4 and sf2 about 1.55.
    ''' </summary>
    Public sf2 As Single = Math.Sqrt(sf)
    ''' <summary>
    ''' Int rounds down so that 60 fields never exceed the screen width. 800 gives 13 (780 pixels
    ''' used) and 1920 gives 32 (exactly 1920).
    ''' </summary>
    Public FieldSideLength As Integer = Int(ScreenWidth / 60)
    ''' <summary>
    ''' VB bounds are inclusive, so every grid array here holds 60 columns (0-59) by 30 rows (0-29).
    ''' The 60 matches the divisor in FieldSideLength, and all grid arrays must keep the same
    ''' bounds.
    ''' </summary>
    Public FieldState(59, 29) As Integer
    Public UnitClass(59, 29) As Integer
    Public Energy(59, 29) As Integer
    Public Ammo(59, 29) As Integer
    Public ActionsLeft(59, 29) As Integer
    Public Resources(7) As Integer
    Public BlueCenterCol, BlueCenterRow As Integer
    Public RedCenterCol, RedCenterRow As Integer
    'BlueDestroyed and RedDestroyed are two variables that store the number of Units that blue/red lost move by move - they are NOT
    'the number of the blue/red units that the computer thinks we lost - they are used for the statistics that are shown on left
    'Field and on the right button field
    Public BlueDestroyed As Integer
    Public RedDestroyed As Integer
    Public NumberOfBlueBases As Integer
    Public NumberOfRedBases As Integer
    Public NumberOfBlueAttackers As Integer
    Public NumberOfRedAttackers As Integer
    Public NumberOfBlueDefenders As Integer
    Public NumberOfRedDefenders As Integer
    Public NumberOfBlueTransporters As Integer
    Public NumberOfBlueResources As Integer
    Public NumberOfRedResources As Integer
    Public NumberOfBlueFields As Integer
    Public NumberOfBlueEffectiveFields(7) As Integer
    Public BlueResourceIncrease As Integer
    Public NumberOfRedFields As Integer
    Public NumberOfRedEffectiveFields(7) As Integer
    Public RedResourceIncrease As Integer
    Public BlueOffensivePotential As Integer
    Public RedOffensivePotential As Integer
    Public BlueDefensivePotential As Integer
    Public RedDefensivePotential As Integer
    Public BlueMobility As Integer
    Public RedMobility As Integer
    Public BlueEnergy As Integer
    Public RedEnergy As Integer
    Public BlueEffectiveResources As Integer
    Public RedEffectiveResources As Integer
    Public BlueAdvantage As Integer
    Public RedAdvantage As Integer
    Public GameNumber As Integer
    Public GameRound As Integer
    Public BlueTurn As Boolean = True
    Public BluePlayerName As String
    Public RedPlayerName As String
    Public OnePlayerMode As Boolean = True
    'Stores the name of the locally saved states, only used in settings and for informing player what version numbers and dates they are
    Public SavedGame1Date As String = Nothing
    Public SavedGame1Header As String = Nothing
    Public SavedGame2Date As String = Nothing
    Public SavedGame2Header As String = Nothing
    Public SavedGame3Date As String = Nothing
    Public SavedGame3Header As String = Nothing
    Public SavedGame4Date As String = Nothing
    Public SavedGame4Header As String = Nothing
    Public Field(59, 29) As Object
    ''' <summary>
    ''' This holds 20 by 3 entries, indices 0-19 and 0-2.
    ''' </summary>
    Public StateSymbol(19, 2) As Object

    Public ComputerActionCol As Integer
    Public ComputerActionRow As Integer
    Public SelectedForActionCol As Integer
    Public SelectedForActionRow As Integer
    Public UnitSelectedForAction As Boolean = False
    ''' <summary>
    ''' New Integer(6) holds seven costs at indices 0-6.
    ''' </summary>
    Public UnitCosts() As Integer = New Integer(6) {255, 290, 350, 205, 215, 255, 575}
    ''' <summary>
    ''' This copies index 3 (205, the smallest cost in the list) once at startup. It is not
    ''' recomputed if UnitCosts changes, and it must stay declared after UnitCosts.
    ''' </summary>
    Public UnitCostsMin As Integer = UnitCosts(3)

    Public NextEnemyAttackerCol As Integer
    Public NextEnemyAttackerDistMin As Integer
    Public NextEnemyAttackerRow As Integer
    Public NextEnemyBase2Col As Integer
    Public NextEnemyBase2DistMin As Integer
    Public NextEnemyBase2Row As Integer
    Public NextEnemyBaseCol As Integer
    Public NextEnemyBaseDistMin As Integer
    Public NextEnemyBaseRow As Integer
    Public NextEnemyDefenderCol As Integer
    Public NextEnemyDefenderDistMin As Integer
    Public NextEnemyDefenderRow As Integer
    Public NextEnemyFieldCol As Integer
    Public NextEnemyFieldDistMin As Integer
    Public NextEnemyFieldRow As Integer
    Public NextEnemyTransporterCol As Integer
    Public NextEnemyTransporterDistMin As Integer
    Public NextEnemyTransporterRow As Integer
    Public NextFriendlyBase2Col As Integer
    Public NextFriendlyBase2DistMin As Integer
    Public NextFriendlyBase2Row As Integer
    Public NextFriendlyBaseCol As Integer
    Public NextFriendlyBaseDistMin As Integer
    Public NextFriendlyBaseRow As Integer
    Public NextNeedyUnitCol As Integer
    Public NextNeedyUnitDistMin As Integer
    Public NextNeedyUnitRow As Integer
    Public NextFrontBase2Col As Integer
    Public NextFrontBase2DistMin As Integer
    Public NextFrontBase2Row As Integer
    Public NextFrontBaseCol As Integer
    Public NextFrontBaseDistMin As Integer
    Public NextFrontBaseRow As Integer
    ''' <summary>
    ''' Both defense grids use the same 60 by 30 bounds as FieldState and are indexed the same way.
    ''' </summary>
    Public PointOfDefense(59, 29) As Boolean
    Public PointOfDefenseToGo(59, 29) As Boolean
    Public NextPointOfDefense2Col As Integer
    Public NextPointOfDefense2DistMin As Integer
    Public NextPointOfDefense2Row As Integer
    Public NextPointOfDefenseCol As Integer
    Public NextPointOfDefenseDistMin As Integer
    Public NextPointOfDefenseRow As Integer

    Public AttackAttackerPossibleR As Boolean
    Public AttackAttackerPossibleU As Boolean
    Public AttackAttackerPossibleD As Boolean
    Public AttackAttackerPossibleL As Boolean
    Public AttackBasePossibleR As Boolean
    Public AttackBasePossibleU As Boolean
    Public AttackBasePossibleD As Boolean
    Public AttackBasePossibleL As Boolean
    Public AttackDefenderPossibleR As Boolean
    Public AttackDefenderPossibleU As Boolean
    Public AttackDefenderPossibleD As Boolean
    Public AttackDefenderPossibleL As Boolean
    Public AttackTransporterPossibleR As Boolean
    Public AttackTransporterPossibleU As Boolean
    Public AttackTransporterPossibleD As Boolean
    Public AttackTransporterPossibleL As Boolean
    Public DeliverPossibleR As Boolean
    Public DeliverPossibleU As Boolean
    Public DeliverPossibleD As Boolean
    Public DeliverPossibleL As Boolean
    Public DodgePossibleR As Boolean
    Public DodgePossibleU As Boolean
    Public DodgePossibleD As Boolean
    Public DodgePossibleL As Boolean
    Public EquipPossibleR As Boolean
    Public EquipPossibleU As Boolean
    Public EquipPossibleD As Boolean
    Public EquipPossibleL As Boolean
    Public GainPossibleR As Boolean
    Public GainPossibleU As Boolean
    Public GainPossibleD As Boolean
    Public GainPossibleL As Boolean
    Public LeaveBasePossibleR As Boolean
    Public LeaveBasePossibleU As Boolean
    Public LeaveBasePossibleD As Boolean
    Public LeaveBasePossibleL As Boolean
    Public MovePossibleR As Boolean
    Public MovePossibleU As Boolean
    Public MovePossibleD As Boolean
    Public MovePossibleL As Boolean
    Public RefuelPossibleR As Boolean
    Public RefuelPossibleU As Boolean
    Public RefuelPossibleD As Boolean
    Public RefuelPossibleL As Boolean
    Public SupportPossibleR As Boolean
    Public SupportPossibleU As Boolean
    Public SupportPossibleD As Boolean
    Public SupportPossibleL As Boolean
    ''' <summary>
    ''' This uses the same column/row bounds as the other grid arrays.
    ''' </summary>
    Public LastDodgeDirection(59, 29) As Char

End Module
