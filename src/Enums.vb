' The codes the paint handlers and script name. FieldState codes, as script's rules use them:
' 0 blue field, 1 blue attacker, 2 blue defender, 3 blue base, 4 and 5 a blue attacker or
' defender on a base, 6 to 11 the same for red, 12 neutral field, 13 neutral base, 14 and 15 blue
' and red river, 16 blue transporter, 17 the same on a base, 18 and 19 red transporter. Units
' are 1, 2, 4, 5, 7, 8, 10, 11 and 16 to 19; the numeric paint handlers draw the mini unit info
' bars for exactly these, and each unit list below takes them in the order its handlers list
' them.

''' <summary>
''' FormGame.25 (bars and a corner mark) and FormGame.32 (bars). The corner mark is blue for a
''' blue base cell (3, 4, 5, 17) and red for a red one (9, 10, 11, 19).
''' </summary>
Public Enum UnitState
    BlueBase = 3
    RedBase = 9
    BlueAttacker = 1
    BlueDefender = 2
    BlueAttackerOnBase = 4
    BlueDefenderOnBase = 5
    RedAttacker = 7
    RedDefender = 8
    RedAttackerOnBase = 10
    RedDefenderOnBase = 11
    BlueTransporter = 16
    BlueTransporterOnBase = 17
    RedTransporter = 18
    RedTransporterOnBase = 19
End Enum

''' <summary>
''' FormGame.24: the base cell of a block.
''' </summary>
Public Enum eState
    BlueBase = 3
    BlueAttackerOnBase = 4
    BlueDefenderOnBase = 5
    BlueTransporterOnBase = 17
    RedBase = 9
    RedAttackerOnBase = 10
    RedDefenderOnBase = 11
    RedTransporterOnBase = 19
End Enum

''' <summary>FormGame.40.</summary>
Public Enum eUnit
    BlueAttacker = 1
    BlueDefender = 2
    BlueAttackerOnBase = 4
    BlueDefenderOnBase = 5
    RedAttacker = 7
    RedDefender = 8
    RedAttackerOnBase = 10
    RedDefenderOnBase = 11
    BlueTransporter = 16
    BlueTransporterOnBase = 17
    RedTransporter = 18
    RedTransporterOnBase = 19
End Enum

''' <summary>FormGame.59.</summary>
Public Enum FieldStates
    BlueAttacker = 1
    BlueDefender = 2
    BlueAttackerOnBase = 4
    BlueDefenderOnBase = 5
    RedAttacker = 7
    RedDefender = 8
    RedAttackerOnBase = 10
    RedDefenderOnBase = 11
    BlueTransporter = 16
    BlueTransporterOnBase = 17
    RedTransporter = 18
    RedTransporterOnBase = 19
End Enum

''' <summary>FormGame.66.</summary>
Public Enum FieldStateCode
    BlueAttacker = 1
    BlueDefender = 2
    BlueAttackerOnBase = 4
    BlueDefenderOnBase = 5
    RedAttacker = 7
    RedDefender = 8
    RedAttackerOnBase = 10
    RedDefenderOnBase = 11
    BlueTransporter = 16
    BlueTransporterOnBase = 17
    RedTransporter = 18
    RedTransporterOnBase = 19
End Enum

''' <summary>FormGame.67.</summary>
Public Enum UnitTypeEnum
    BlueAttacker = 1
    BlueDefender = 2
    BlueAttackerOnBase = 4
    BlueDefenderOnBase = 5
    RedAttacker = 7
    RedDefender = 8
    RedAttackerOnBase = 10
    RedDefenderOnBase = 11
    BlueTransporter = 16
    BlueTransporterOnBase = 17
    RedTransporter = 18
    RedTransporterOnBase = 19
End Enum

''' <summary>FormGame.68.</summary>
Public Enum eFightState
    BlueAttacker = 1
    BlueDefender = 2
    BlueAttackerOnBase = 4
    BlueDefenderOnBase = 5
    RedAttacker = 7
    RedDefender = 8
    RedAttackerOnBase = 10
    RedDefenderOnBase = 11
    BlueTransporter = 16
    BlueTransporterOnBase = 17
    RedTransporter = 18
    RedTransporterOnBase = 19
End Enum

''' <summary>FormGame.71.</summary>
Public Enum UnitType
    BlueAttacker = 1
    BlueDefender = 2
    BlueAttackerOnBase = 4
    BlueDefenderOnBase = 5
    RedAttacker = 7
    RedDefender = 8
    RedAttackerOnBase = 10
    RedDefenderOnBase = 11
    BlueTransporter = 16
    BlueTransporterOnBase = 17
    RedTransporter = 18
    RedTransporterOnBase = 19
End Enum

''' <summary>FormGame.72.</summary>
Public Enum EnumSpiritTypes
    BlueAttacker = 1
    BlueDefender = 2
    BlueAttackerOnBase = 4
    BlueDefenderOnBase = 5
    RedAttacker = 7
    RedDefender = 8
    RedAttackerOnBase = 10
    RedDefenderOnBase = 11
    BlueTransporter = 16
    BlueTransporterOnBase = 17
    RedTransporter = 18
    RedTransporterOnBase = 19
End Enum

''' <summary>FormGame.87.</summary>
Public Class IDs
    Public Enum State
        BlueAttacker = 1
        BlueDefender = 2
        BlueAttackerOnBase = 4
        BlueDefenderOnBase = 5
        RedAttacker = 7
        RedDefender = 8
        RedAttackerOnBase = 10
        RedDefenderOnBase = 11
        BlueTransporter = 16
        BlueTransporterOnBase = 17
        RedTransporter = 18
        RedTransporterOnBase = 19
    End Enum
End Class

''' <summary>FormGame.89.</summary>
Public Enum TileState
    BlueAttacker = 1
    BlueDefender = 2
    BlueAttackerOnBase = 4
    BlueDefenderOnBase = 5
    RedAttacker = 7
    RedDefender = 8
    RedAttackerOnBase = 10
    RedDefenderOnBase = 11
    BlueTransporter = 16
    BlueTransporterOnBase = 17
    RedTransporter = 18
    RedTransporterOnBase = 19
End Enum

''' <summary>FormGame.101.</summary>
Public Enum eGround
    BlueAttacker = 1
    BlueDefender = 2
    BlueAttackerOnBase = 4
    BlueDefenderOnBase = 5
    RedAttacker = 7
    RedDefender = 8
    RedAttackerOnBase = 10
    RedDefenderOnBase = 11
    BlueTransporter = 16
    BlueTransporterOnBase = 17
    RedTransporter = 18
    RedTransporterOnBase = 19
End Enum

''' <summary>
''' script.22: the first index of StateSymbol, which DrawField reads by FieldState.
''' </summary>
Public Enum STATENUM
    State0 = 0
    State1 = 1
    State2 = 2
    State3 = 3
    State4 = 4
    State5 = 5
    State6 = 6
    State7 = 7
    State8 = 8
    State9 = 9
    State10 = 10
    State11 = 11
    State12 = 12
    State13 = 13
    State14 = 14
    State15 = 15
    State16 = 16
    State17 = 17
    State18 = 18
    State19 = 19
End Enum

''' <summary>
''' script.Language: each value is the suffix of the resources written in that language.
''' </summary>
Public Enum Languages
    German = 0
    English = 1
    French = 2
    Italian = 3
End Enum

''' <summary>
''' script.UnitClass, the index into UnitCosts: 0 to 2 attackers, 3 to 5 defenders, 6 the
''' transporter.
''' </summary>
Public Enum UnitClasses
    FootAttacker = 0
    MotorizedAttacker = 1
    SuperfastAttacker = 2
    FootDefender = 3
    MotorizedDefender = 4
    RocketDefender = 5
    Transporter = 6
End Enum
