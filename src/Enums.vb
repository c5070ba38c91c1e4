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
    InCapture = 3
    SuppliesRequestCanceled = 9
    OnTheWayK = 1
    OnTheWayKD = 2
    InCaptureK = 4
    InCaptureKD = 5
    InSearchK = 7
    InSearchKD = 8
    WaitRadioResponse = 10
    InDestructionC = 11
    Refueled = 16
    InDestruction = 17
    Charged = 18
    InDestructionCD = 19
    ' rider attacker, warship defender, walker transporter; A blue, D blue on a base, C red, P red
    ' on a base.
    A_rider = 1
    A_warship = 2
    D_rider = 4
    D_warship = 5
    C_rider = 7
    C_warship = 8
    P_rider = 10
    P_warship = 11
    A_walker = 16
    D_walker = 17
    C_walker = 18
    P_walker = 19
End Enum

''' <summary>
''' FormGame.24: the base cell of a block. FIELD_nn is FieldState nn - 1.
''' </summary>
Public Enum eState
    FIELD_04_BUILDING_CHURCH = 3
    FIELD_05_BUILDING_LIGHTHOUSE = 4
    FIELD_06_BUILDING_RAILROADCROSSING = 5
    FIELD_18_BUILDING_CHURCHTOWER = 17
    FIELD_10_BUILDING_RAILROADSTATION = 9
    FIELD_11_BUILDING_FIRESTATION = 10
    FIELD_12_BUILDING_POLICESTATION = 11
    FIELD_20_BUILDING_PETSHOP = 19
End Enum

''' <summary>FormGame.40.</summary>
Public Enum eUnit
    Lizard = 1
    Crocodile = 2
    Hunter = 4
    IndianElephant = 5
    SkeletonWarrior = 7
    Archer = 8
    Javelinman = 10
    Ridraug = 11
    Necromancer = 16
    Zombie = 17
    Marksman = 18
    Thug = 19
End Enum

''' <summary>FormGame.59.</summary>
Public Enum FieldStates
    Nehar_Thurex = 1
    Nehar_Shade = 2
    Zephyr_Lithop = 4
    Zephyr_Ataka = 5
    Mobius_Eku = 7
    Mobius_Kago = 8
    Abraxas_Paako = 10
    Abraxas_Kia = 11
    Rommel_Harrier = 16
    Rommel_Firefox = 17
    Medusa_Marty = 18
    Medusa_Bosconovitch = 19
End Enum

''' <summary>FormGame.66.</summary>
Public Enum FieldStateCode
    HaveSmallallJapaneseUnit = 1
    HaveLittleJapaneseUnit = 2
    HaveAlliesUnit = 4
    HaveChineseUnit = 5
    HaveSmallallGermanUnit = 7
    HaveLittleGermanUnit = 8
    HaveASBAUSUnit = 10
    HaveUSUnit = 11
    HaveSeaEnemyUnit = 16
    HaveEnemyUnit = 17
    HaveSeaEnemyAirUnit = 18
    HaveEnemyAirUnit = 19
End Enum

''' <summary>FormGame.67.</summary>
Public Enum UnitTypeEnum
    Lancer = 1
    Railgunner = 2
    DoubleTurret = 4
    MagnetLauncher = 5
    Tank = 7
    ArmoredCar = 8
    Cannon = 10
    GatlingGun = 11
    ArtilleryTower = 16
    LaserTower = 17
    SamTower = 18
    RailgunTower = 19
End Enum

''' <summary>FormGame.68.</summary>
Public Enum eFightState
    Alive = 1
    InDanger = 2
    Move = 4
    MoveInDanger = 5
    Attack = 7
    AttackInDanger = 8
    StealthMove = 10
    StealthMoveInDanger = 11
    Blocked = 16
    BlockedInDanger = 17
    Acted = 18
    ActedInDanger = 19
End Enum

''' <summary>FormGame.71.</summary>
Public Enum UnitType
    WellCommander = 1
    Reporter = 2
    EarthStriker = 4
    HeavyTank = 5
    Ranger = 7
    Battery = 8
    AirStriker = 10
    Bomber = 11
    ClayMan = 16
    EngineerMan = 17
    Scout = 18
    Bike = 19
End Enum

''' <summary>FormGame.72.</summary>
Public Enum EnumSpiritTypes
    Owl = 1
    Rabbit = 2
    Squirrel = 4
    Skunk = 5
    PigeonLight = 7
    SnakeBlue = 8
    PanteraPink = 10
    HorseGreen = 11
    Deer = 16
    Unicorn = 17
    Pegasus = 18
    Tengu = 19
End Enum

''' <summary>FormGame.87.</summary>
Public Class IDs
    Public Enum State
        Heal = 1
        UnHeal = 2
        SpellOrder = 4
        UnSpell = 5
        Move = 7
        UnMove = 8
        Occupy = 10
        UnOccupy = 11
        Attack = 16
        UnAttack = 17
        [Throw] = 18
        UnThrow = 19
    End Enum
End Class

''' <summary>FormGame.89.</summary>
Public Enum TileState
    Sand = 1
    Multigrain = 2
    Candyland = 4
    Rhine = 5
    Girlpower = 7
    Jungle = 8
    Arctic = 10
    Ice = 11
    Scorched = 16
    Desert = 17
    Moorland = 18
    City = 19
End Enum

''' <summary>FormGame.101.</summary>
Public Enum eGround
    Armor = 1
    AutomaticGun = 2
    QuickCannon = 4
    MegaCannon = 5
    SlowFly = 7
    QuickFly = 8
    SlowFire = 10
    QuickFire = 11
    SlowStorm = 16
    QuickStorm = 17
    SlowCold = 18
    QuickCold = 19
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
    English = 0
    French = 1
    Italian = 2
    Spanish = 3
End Enum

''' <summary>
''' script.UnitClass, the index into UnitCosts: 0 to 2 attackers, 3 to 5 defenders, 6 the
''' transporter.
''' </summary>
Public Enum UnitClasses
    FreeArtillery = 0
    MortarArtillery = 1
    ShipArtillery = 2
    FreeDetectionUnit = 3
    MortarDetectionUnit = 4
    RadarDetectionUnit = 5
    Tank = 6
End Enum
