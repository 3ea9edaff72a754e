' Stand-in for the maker's DigitalTacho library (not to be had): the enumerations the program uses.
' Where the program's forms use several names for one thing, the names are aliases of one value.
Namespace DigitalTacho.FileTGD.Dictionary

    ''' <summary>Equipment types, numbered as the regulation's EquipmentType (1 driver card ... 6 vehicle unit).</summary>
    Public Enum eEquipmentType
        Unknown = 0
        Card = 1
        DriverCard = 1
        XOF_DC = 1
        Driver = 1
        CardTacho = 1
        Conductor = 1
        WorkshopCard = 2
        ControlCard = 3
        CompanyCard = 4
        VU = 6
        VEHICLE_VU = 6
        Vehicle = 6
        Vehiculo = 6
    End Enum

    Public Enum eGenerationTacho
        G1 = 1
        G2 = 2
    End Enum

    ''' <summary>The regulation's activity codes: 0 break/rest, 1 availability, 2 work, 3 driving.</summary>
    Public Enum eActivitatInfo
        Pausa = 0
        Descans = 0
        Disponibilitat = 1
        TreballDeLaFeina = 2
        Conduccio = 3
        Unknown = 4
        Desconegut = 4
    End Enum

    Public Enum eCardSlotNumber
        ConductorIndex = 0
        SegundoConductorIndex = 1
    End Enum

    ''' <summary>The regulation's EntryTypeDailyWorkPeriod (0 to 5), then the begin/end this program assumes.</summary>
    Public Enum eTypeDailyWorkPeriod
        CardInsertionBegin = 0
        CardWithdrawalEnd = 1
        ManuallyEnteredBegin = 2
        ManuallyEnteredEnd = 3
        AssumedByVUBegin = 4
        AssumedByVUEnd = 5
        AssumedByObratorBegin = 6
        AssumedByObratorEnd = 7
    End Enum

End Namespace
